<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Copy
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Copy))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TimerCheckInput = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonClearAll = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ButtonAbout = New System.Windows.Forms.Button()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.ButtonHowTo = New System.Windows.Forms.Button()
        Me.TimerRestoreClear = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonRestoreClear = New System.Windows.Forms.Button()
        Me.ButtonHide = New System.Windows.Forms.Button()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.PanelAbout = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TimerAbout = New System.Windows.Forms.Timer(Me.components)
        Me.ButtonAssistant = New System.Windows.Forms.Button()
        Me.ButtonCtrlAssistant = New System.Windows.Forms.Button()
        Me.ButtonCloseAssistant = New System.Windows.Forms.Button()
        Me.ButtonAutorun = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.ButtonTextShow = New System.Windows.Forms.Button()
        Me.ButtonImageShow = New System.Windows.Forms.Button()
        Me.ButtonTopMost = New System.Windows.Forms.Button()
        Me.TimerHideOnLoad = New System.Windows.Forms.Timer(Me.components)
        Me.PanelAbout.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Segoe UI", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox1.Location = New System.Drawing.Point(17, 154)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(537, 27)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Tag = ""
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox2.Location = New System.Drawing.Point(17, 187)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(537, 27)
        Me.TextBox2.TabIndex = 1
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox3.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox3.Location = New System.Drawing.Point(17, 219)
        Me.TextBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(537, 27)
        Me.TextBox3.TabIndex = 2
        '
        'TimerCheckInput
        '
        Me.TimerCheckInput.Interval = 1
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox4.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox4.Location = New System.Drawing.Point(17, 252)
        Me.TextBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(537, 27)
        Me.TextBox4.TabIndex = 3
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox5.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox5.Location = New System.Drawing.Point(17, 284)
        Me.TextBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(537, 27)
        Me.TextBox5.TabIndex = 4
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox6.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox6.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox6.Location = New System.Drawing.Point(17, 317)
        Me.TextBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(537, 27)
        Me.TextBox6.TabIndex = 5
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox7.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox7.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox7.Location = New System.Drawing.Point(17, 349)
        Me.TextBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(537, 27)
        Me.TextBox7.TabIndex = 6
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox8.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox8.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox8.Location = New System.Drawing.Point(17, 382)
        Me.TextBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(537, 27)
        Me.TextBox8.TabIndex = 7
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox9.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox9.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox9.Location = New System.Drawing.Point(17, 414)
        Me.TextBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(537, 27)
        Me.TextBox9.TabIndex = 8
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox10.Font = New System.Drawing.Font("Segoe UI", 10.8!)
        Me.TextBox10.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.TextBox10.Location = New System.Drawing.Point(17, 447)
        Me.TextBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(537, 27)
        Me.TextBox10.TabIndex = 9
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonClose.Location = New System.Drawing.Point(530, 10)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(23, 25)
        Me.ButtonClose.TabIndex = 10
        Me.ButtonClose.Text = "X"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Consolas", 28.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(10, 6)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 45)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Copy++"
        '
        'ButtonClearAll
        '
        Me.ButtonClearAll.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonClearAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClearAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonClearAll.Location = New System.Drawing.Point(17, 115)
        Me.ButtonClearAll.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonClearAll.Name = "ButtonClearAll"
        Me.ButtonClearAll.Size = New System.Drawing.Size(88, 25)
        Me.ButtonClearAll.TabIndex = 12
        Me.ButtonClearAll.Text = "Clear all"
        Me.ButtonClearAll.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(15, 60)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 14)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "By FenroLor Version 1.0"
        '
        'ButtonAbout
        '
        Me.ButtonAbout.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonAbout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAbout.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonAbout.Location = New System.Drawing.Point(502, 115)
        Me.ButtonAbout.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(51, 25)
        Me.ButtonAbout.TabIndex = 14
        Me.ButtonAbout.Text = "About"
        Me.ButtonAbout.UseVisualStyleBackColor = False
        '
        'ButtonSave
        '
        Me.ButtonSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonSave.Location = New System.Drawing.Point(110, 115)
        Me.ButtonSave.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(102, 25)
        Me.ButtonSave.TabIndex = 15
        Me.ButtonSave.Text = "Save on exit  OFF"
        Me.ButtonSave.UseVisualStyleBackColor = False
        '
        'ButtonHowTo
        '
        Me.ButtonHowTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonHowTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHowTo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonHowTo.Location = New System.Drawing.Point(442, 115)
        Me.ButtonHowTo.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonHowTo.Name = "ButtonHowTo"
        Me.ButtonHowTo.Size = New System.Drawing.Size(56, 25)
        Me.ButtonHowTo.TabIndex = 16
        Me.ButtonHowTo.Text = "How to"
        Me.ButtonHowTo.UseVisualStyleBackColor = False
        '
        'TimerRestoreClear
        '
        Me.TimerRestoreClear.Interval = 1000
        '
        'ButtonRestoreClear
        '
        Me.ButtonRestoreClear.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonRestoreClear.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRestoreClear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonRestoreClear.Location = New System.Drawing.Point(17, 115)
        Me.ButtonRestoreClear.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonRestoreClear.Name = "ButtonRestoreClear"
        Me.ButtonRestoreClear.Size = New System.Drawing.Size(88, 25)
        Me.ButtonRestoreClear.TabIndex = 17
        Me.ButtonRestoreClear.Text = "Restore 15"
        Me.ButtonRestoreClear.UseVisualStyleBackColor = False
        Me.ButtonRestoreClear.Visible = False
        '
        'ButtonHide
        '
        Me.ButtonHide.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonHide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonHide.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonHide.Location = New System.Drawing.Point(502, 10)
        Me.ButtonHide.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonHide.Name = "ButtonHide"
        Me.ButtonHide.Size = New System.Drawing.Size(23, 25)
        Me.ButtonHide.TabIndex = 18
        Me.ButtonHide.Text = "_"
        Me.ButtonHide.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "Open"
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Copy++"
        '
        'PanelAbout
        '
        Me.PanelAbout.Controls.Add(Me.Label7)
        Me.PanelAbout.Controls.Add(Me.Label6)
        Me.PanelAbout.Controls.Add(Me.Label5)
        Me.PanelAbout.Controls.Add(Me.Label4)
        Me.PanelAbout.Controls.Add(Me.Label3)
        Me.PanelAbout.Location = New System.Drawing.Point(9, 485)
        Me.PanelAbout.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelAbout.Name = "PanelAbout"
        Me.PanelAbout.Size = New System.Drawing.Size(558, 140)
        Me.PanelAbout.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(345, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(210, 14)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Copy++ is still in test phase"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(10, 117)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(315, 14)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Visit www.fenrolor.eu for the latest updates"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(10, 95)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 14)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Free Version"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(10, 67)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 14)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "By FenroLor Version 1.0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Consolas", 28.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(5, 15)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 45)
        Me.Label3.TabIndex = 20
        Me.Label3.Text = "Copy++"
        '
        'TimerAbout
        '
        Me.TimerAbout.Interval = 1
        '
        'ButtonAssistant
        '
        Me.ButtonAssistant.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonAssistant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAssistant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonAssistant.Location = New System.Drawing.Point(217, 115)
        Me.ButtonAssistant.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonAssistant.Name = "ButtonAssistant"
        Me.ButtonAssistant.Size = New System.Drawing.Size(91, 25)
        Me.ButtonAssistant.TabIndex = 20
        Me.ButtonAssistant.Text = "Show Assistant"
        Me.ButtonAssistant.UseVisualStyleBackColor = False
        '
        'ButtonCtrlAssistant
        '
        Me.ButtonCtrlAssistant.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonCtrlAssistant.Enabled = False
        Me.ButtonCtrlAssistant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCtrlAssistant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonCtrlAssistant.Location = New System.Drawing.Point(217, 115)
        Me.ButtonCtrlAssistant.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCtrlAssistant.Name = "ButtonCtrlAssistant"
        Me.ButtonCtrlAssistant.Size = New System.Drawing.Size(91, 25)
        Me.ButtonCtrlAssistant.TabIndex = 21
        Me.ButtonCtrlAssistant.Text = "Alt Assistant"
        Me.ButtonCtrlAssistant.UseVisualStyleBackColor = False
        Me.ButtonCtrlAssistant.Visible = False
        '
        'ButtonCloseAssistant
        '
        Me.ButtonCloseAssistant.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonCloseAssistant.Enabled = False
        Me.ButtonCloseAssistant.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCloseAssistant.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonCloseAssistant.Location = New System.Drawing.Point(217, 115)
        Me.ButtonCloseAssistant.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCloseAssistant.Name = "ButtonCloseAssistant"
        Me.ButtonCloseAssistant.Size = New System.Drawing.Size(91, 25)
        Me.ButtonCloseAssistant.TabIndex = 22
        Me.ButtonCloseAssistant.Text = "Close Assistant"
        Me.ButtonCloseAssistant.UseVisualStyleBackColor = False
        Me.ButtonCloseAssistant.Visible = False
        '
        'ButtonAutorun
        '
        Me.ButtonAutorun.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonAutorun.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonAutorun.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonAutorun.Location = New System.Drawing.Point(383, 115)
        Me.ButtonAutorun.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonAutorun.Name = "ButtonAutorun"
        Me.ButtonAutorun.Size = New System.Drawing.Size(55, 25)
        Me.ButtonAutorun.TabIndex = 23
        Me.ButtonAutorun.Text = "Autorun"
        Me.ButtonAutorun.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(5, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(174, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 24
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(185, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(175, 150)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 25
        Me.PictureBox2.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Location = New System.Drawing.Point(17, 154)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(537, 320)
        Me.Panel1.TabIndex = 26
        Me.Panel1.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(366, 162)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(165, 150)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 29
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(185, 162)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(174, 150)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 28
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Location = New System.Drawing.Point(5, 162)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(174, 150)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 27
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(366, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(165, 150)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 26
        Me.PictureBox3.TabStop = False
        '
        'ButtonTextShow
        '
        Me.ButtonTextShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonTextShow.BackgroundImage = CType(resources.GetObject("ButtonTextShow.BackgroundImage"), System.Drawing.Image)
        Me.ButtonTextShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonTextShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTextShow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonTextShow.Location = New System.Drawing.Point(312, 115)
        Me.ButtonTextShow.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonTextShow.Name = "ButtonTextShow"
        Me.ButtonTextShow.Size = New System.Drawing.Size(37, 25)
        Me.ButtonTextShow.TabIndex = 27
        Me.ButtonTextShow.UseVisualStyleBackColor = False
        Me.ButtonTextShow.Visible = False
        '
        'ButtonImageShow
        '
        Me.ButtonImageShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonImageShow.BackgroundImage = CType(resources.GetObject("ButtonImageShow.BackgroundImage"), System.Drawing.Image)
        Me.ButtonImageShow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonImageShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonImageShow.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.ButtonImageShow.Location = New System.Drawing.Point(312, 115)
        Me.ButtonImageShow.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonImageShow.Name = "ButtonImageShow"
        Me.ButtonImageShow.Size = New System.Drawing.Size(37, 25)
        Me.ButtonImageShow.TabIndex = 28
        Me.ButtonImageShow.UseVisualStyleBackColor = False
        '
        'ButtonTopMost
        '
        Me.ButtonTopMost.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonTopMost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTopMost.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonTopMost.Location = New System.Drawing.Point(459, 10)
        Me.ButtonTopMost.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonTopMost.Name = "ButtonTopMost"
        Me.ButtonTopMost.Size = New System.Drawing.Size(39, 25)
        Me.ButtonTopMost.TabIndex = 29
        Me.ButtonTopMost.Text = "TOP"
        Me.ButtonTopMost.UseVisualStyleBackColor = False
        '
        'TimerHideOnLoad
        '
        Me.TimerHideOnLoad.Interval = 1
        '
        'Copy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(568, 496)
        Me.Controls.Add(Me.PanelAbout)
        Me.Controls.Add(Me.ButtonTopMost)
        Me.Controls.Add(Me.ButtonImageShow)
        Me.Controls.Add(Me.ButtonTextShow)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonHide)
        Me.Controls.Add(Me.ButtonRestoreClear)
        Me.Controls.Add(Me.ButtonHowTo)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ButtonClearAll)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ButtonAssistant)
        Me.Controls.Add(Me.ButtonCloseAssistant)
        Me.Controls.Add(Me.ButtonCtrlAssistant)
        Me.Controls.Add(Me.ButtonAutorun)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(568, 496)
        Me.MinimumSize = New System.Drawing.Size(568, 496)
        Me.Name = "Copy"
        Me.Opacity = 0R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Copy++"
        Me.PanelAbout.ResumeLayout(False)
        Me.PanelAbout.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TimerCheckInput As Timer
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents ButtonClose As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonClearAll As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents ButtonAbout As Button
    Friend WithEvents ButtonSave As Button
    Friend WithEvents ButtonHowTo As Button
    Friend WithEvents TimerRestoreClear As Timer
    Friend WithEvents ButtonRestoreClear As Button
    Friend WithEvents ButtonHide As Button
    Friend WithEvents NotifyIcon1 As NotifyIcon
    Friend WithEvents PanelAbout As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents TimerAbout As Timer
    Friend WithEvents ButtonAssistant As Button
    Friend WithEvents ButtonCtrlAssistant As Button
    Friend WithEvents ButtonCloseAssistant As Button
    Friend WithEvents ButtonAutorun As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ButtonTextShow As Button
    Friend WithEvents ButtonImageShow As Button
    Friend WithEvents ButtonTopMost As Button
    Friend WithEvents TimerHideOnLoad As Timer
End Class
