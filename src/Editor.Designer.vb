<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editor
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Editor))
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.RichTextBoxEditor = New System.Windows.Forms.RichTextBox()
        Me.ButtonTopMost = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonUndo = New System.Windows.Forms.Button()
        Me.ButtonRedo = New System.Windows.Forms.Button()
        Me.ButtonCopy = New System.Windows.Forms.Button()
        Me.ButtonPaste = New System.Windows.Forms.Button()
        Me.LabelTextBox = New System.Windows.Forms.Label()
        Me.Label_TextBoxID = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'ButtonClose
        '
        Me.ButtonClose.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonClose.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonClose.Location = New System.Drawing.Point(436, 11)
        Me.ButtonClose.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(23, 25)
        Me.ButtonClose.TabIndex = 11
        Me.ButtonClose.Text = "X"
        Me.ButtonClose.UseVisualStyleBackColor = False
        '
        'RichTextBoxEditor
        '
        Me.RichTextBoxEditor.BackColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
        Me.RichTextBoxEditor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBoxEditor.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.RichTextBoxEditor.Location = New System.Drawing.Point(12, 89)
        Me.RichTextBoxEditor.Name = "RichTextBoxEditor"
        Me.RichTextBoxEditor.Size = New System.Drawing.Size(446, 168)
        Me.RichTextBoxEditor.TabIndex = 12
        Me.RichTextBoxEditor.Text = ""
        '
        'ButtonTopMost
        '
        Me.ButtonTopMost.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonTopMost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonTopMost.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.ButtonTopMost.Location = New System.Drawing.Point(393, 11)
        Me.ButtonTopMost.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonTopMost.Name = "ButtonTopMost"
        Me.ButtonTopMost.Size = New System.Drawing.Size(39, 25)
        Me.ButtonTopMost.TabIndex = 30
        Me.ButtonTopMost.Text = "TOP"
        Me.ButtonTopMost.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Consolas", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(132, 41)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Editor"
        '
        'ButtonUndo
        '
        Me.ButtonUndo.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonUndo.BackgroundImage = CType(resources.GetObject("ButtonUndo.BackgroundImage"), System.Drawing.Image)
        Me.ButtonUndo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonUndo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonUndo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonUndo.Location = New System.Drawing.Point(12, 59)
        Me.ButtonUndo.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonUndo.Name = "ButtonUndo"
        Me.ButtonUndo.Size = New System.Drawing.Size(37, 25)
        Me.ButtonUndo.TabIndex = 32
        Me.ButtonUndo.UseVisualStyleBackColor = False
        '
        'ButtonRedo
        '
        Me.ButtonRedo.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonRedo.BackgroundImage = CType(resources.GetObject("ButtonRedo.BackgroundImage"), System.Drawing.Image)
        Me.ButtonRedo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonRedo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonRedo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonRedo.Location = New System.Drawing.Point(47, 59)
        Me.ButtonRedo.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonRedo.Name = "ButtonRedo"
        Me.ButtonRedo.Size = New System.Drawing.Size(37, 25)
        Me.ButtonRedo.TabIndex = 33
        Me.ButtonRedo.UseVisualStyleBackColor = False
        '
        'ButtonCopy
        '
        Me.ButtonCopy.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonCopy.BackgroundImage = CType(resources.GetObject("ButtonCopy.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonCopy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonCopy.Location = New System.Drawing.Point(88, 59)
        Me.ButtonCopy.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(37, 25)
        Me.ButtonCopy.TabIndex = 34
        Me.ButtonCopy.UseVisualStyleBackColor = False
        '
        'ButtonPaste
        '
        Me.ButtonPaste.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonPaste.BackgroundImage = CType(resources.GetObject("ButtonPaste.BackgroundImage"), System.Drawing.Image)
        Me.ButtonPaste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPaste.ForeColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ButtonPaste.Location = New System.Drawing.Point(129, 59)
        Me.ButtonPaste.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonPaste.Name = "ButtonPaste"
        Me.ButtonPaste.Size = New System.Drawing.Size(37, 25)
        Me.ButtonPaste.TabIndex = 35
        Me.ButtonPaste.UseVisualStyleBackColor = False
        '
        'LabelTextBox
        '
        Me.LabelTextBox.AutoSize = True
        Me.LabelTextBox.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelTextBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(84, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(151, Byte), Integer))
        Me.LabelTextBox.Location = New System.Drawing.Point(170, 71)
        Me.LabelTextBox.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTextBox.Name = "LabelTextBox"
        Me.LabelTextBox.Size = New System.Drawing.Size(70, 14)
        Me.LabelTextBox.TabIndex = 36
        Me.LabelTextBox.Text = "Copy Nr.x"
        '
        'Label_TextBoxID
        '
        Me.Label_TextBoxID.AutoSize = True
        Me.Label_TextBoxID.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label_TextBoxID.Location = New System.Drawing.Point(420, 72)
        Me.Label_TextBoxID.Name = "Label_TextBoxID"
        Me.Label_TextBoxID.Size = New System.Drawing.Size(13, 13)
        Me.Label_TextBoxID.TabIndex = 37
        Me.Label_TextBoxID.Text = "0"
        Me.Label_TextBoxID.Visible = False
        '
        'Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer), CType(CType(25, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(470, 269)
        Me.Controls.Add(Me.Label_TextBoxID)
        Me.Controls.Add(Me.LabelTextBox)
        Me.Controls.Add(Me.ButtonPaste)
        Me.Controls.Add(Me.ButtonCopy)
        Me.Controls.Add(Me.ButtonRedo)
        Me.Controls.Add(Me.ButtonUndo)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonTopMost)
        Me.Controls.Add(Me.RichTextBoxEditor)
        Me.Controls.Add(Me.ButtonClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Editor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Editor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonClose As Button
    Friend WithEvents RichTextBoxEditor As RichTextBox
    Friend WithEvents ButtonTopMost As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonUndo As Button
    Friend WithEvents ButtonRedo As Button
    Friend WithEvents ButtonCopy As Button
    Friend WithEvents ButtonPaste As Button
    Friend WithEvents LabelTextBox As Label
    Friend WithEvents Label_TextBoxID As Label
End Class
