<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.txtUserCommand = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNameP1 = New System.Windows.Forms.TextBox()
        Me.txtNameP2 = New System.Windows.Forms.TextBox()
        Me.txtNameP3 = New System.Windows.Forms.TextBox()
        Me.txtNameP4 = New System.Windows.Forms.TextBox()
        Me.txtNameP5 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbP1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmbP2 = New System.Windows.Forms.ComboBox()
        Me.cmbP4 = New System.Windows.Forms.ComboBox()
        Me.cmbP3 = New System.Windows.Forms.ComboBox()
        Me.cmbP5 = New System.Windows.Forms.ComboBox()
        Me.chkLstInputP1 = New System.Windows.Forms.CheckedListBox()
        Me.chkLstInputP2 = New System.Windows.Forms.CheckedListBox()
        Me.chkLstInputP4 = New System.Windows.Forms.CheckedListBox()
        Me.chkLstInputP3 = New System.Windows.Forms.CheckedListBox()
        Me.chkLstInputP5 = New System.Windows.Forms.CheckedListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtUserCommand
        '
        Me.txtUserCommand.Location = New System.Drawing.Point(114, 6)
        Me.txtUserCommand.Name = "txtUserCommand"
        Me.txtUserCommand.Size = New System.Drawing.Size(317, 20)
        Me.txtUserCommand.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "USERCOMMAND "
        '
        'txtOutput
        '
        Me.txtOutput.Location = New System.Drawing.Point(15, 230)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOutput.Size = New System.Drawing.Size(416, 258)
        Me.txtOutput.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Variable Names:"
        '
        'txtNameP1
        '
        Me.txtNameP1.Location = New System.Drawing.Point(114, 32)
        Me.txtNameP1.Name = "txtNameP1"
        Me.txtNameP1.Size = New System.Drawing.Size(57, 20)
        Me.txtNameP1.TabIndex = 5
        '
        'txtNameP2
        '
        Me.txtNameP2.Location = New System.Drawing.Point(179, 32)
        Me.txtNameP2.Name = "txtNameP2"
        Me.txtNameP2.Size = New System.Drawing.Size(57, 20)
        Me.txtNameP2.TabIndex = 12
        '
        'txtNameP3
        '
        Me.txtNameP3.Location = New System.Drawing.Point(244, 32)
        Me.txtNameP3.Name = "txtNameP3"
        Me.txtNameP3.Size = New System.Drawing.Size(57, 20)
        Me.txtNameP3.TabIndex = 19
        '
        'txtNameP4
        '
        Me.txtNameP4.Location = New System.Drawing.Point(309, 32)
        Me.txtNameP4.Name = "txtNameP4"
        Me.txtNameP4.Size = New System.Drawing.Size(57, 20)
        Me.txtNameP4.TabIndex = 26
        '
        'txtNameP5
        '
        Me.txtNameP5.Location = New System.Drawing.Point(374, 32)
        Me.txtNameP5.Name = "txtNameP5"
        Me.txtNameP5.Size = New System.Drawing.Size(57, 20)
        Me.txtNameP5.TabIndex = 33
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Input Options:"
        '
        'cmbP1
        '
        Me.cmbP1.FormattingEnabled = True
        Me.cmbP1.Items.AddRange(New Object() {"Byte", "Word", "Long"})
        Me.cmbP1.Location = New System.Drawing.Point(114, 58)
        Me.cmbP1.Name = "cmbP1"
        Me.cmbP1.Size = New System.Drawing.Size(57, 21)
        Me.cmbP1.TabIndex = 76
        Me.cmbP1.Text = "Byte"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 61)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 77
        Me.Label5.Text = "Variable Type:"
        '
        'cmbP2
        '
        Me.cmbP2.FormattingEnabled = True
        Me.cmbP2.Items.AddRange(New Object() {"Byte", "Word", "Long"})
        Me.cmbP2.Location = New System.Drawing.Point(179, 58)
        Me.cmbP2.Name = "cmbP2"
        Me.cmbP2.Size = New System.Drawing.Size(57, 21)
        Me.cmbP2.TabIndex = 78
        Me.cmbP2.Text = "Byte"
        '
        'cmbP4
        '
        Me.cmbP4.FormattingEnabled = True
        Me.cmbP4.Items.AddRange(New Object() {"Byte", "Word", "Long"})
        Me.cmbP4.Location = New System.Drawing.Point(309, 58)
        Me.cmbP4.Name = "cmbP4"
        Me.cmbP4.Size = New System.Drawing.Size(57, 21)
        Me.cmbP4.TabIndex = 80
        Me.cmbP4.Text = "Byte"
        '
        'cmbP3
        '
        Me.cmbP3.FormattingEnabled = True
        Me.cmbP3.Items.AddRange(New Object() {"Byte", "Word", "Long"})
        Me.cmbP3.Location = New System.Drawing.Point(244, 58)
        Me.cmbP3.Name = "cmbP3"
        Me.cmbP3.Size = New System.Drawing.Size(57, 21)
        Me.cmbP3.TabIndex = 79
        Me.cmbP3.Text = "Byte"
        '
        'cmbP5
        '
        Me.cmbP5.FormattingEnabled = True
        Me.cmbP5.Items.AddRange(New Object() {"Byte", "Word", "Long"})
        Me.cmbP5.Location = New System.Drawing.Point(374, 58)
        Me.cmbP5.Name = "cmbP5"
        Me.cmbP5.Size = New System.Drawing.Size(57, 21)
        Me.cmbP5.TabIndex = 81
        Me.cmbP5.Text = "Byte"
        '
        'chkLstInputP1
        '
        Me.chkLstInputP1.BackColor = System.Drawing.SystemColors.Control
        Me.chkLstInputP1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLstInputP1.FormattingEnabled = True
        Me.chkLstInputP1.Items.AddRange(New Object() {"Bit", "Byte", "Word", "Long", "Const", "String", "Label"})
        Me.chkLstInputP1.Location = New System.Drawing.Point(114, 86)
        Me.chkLstInputP1.Name = "chkLstInputP1"
        Me.chkLstInputP1.Size = New System.Drawing.Size(57, 105)
        Me.chkLstInputP1.TabIndex = 87
        '
        'chkLstInputP2
        '
        Me.chkLstInputP2.BackColor = System.Drawing.SystemColors.Control
        Me.chkLstInputP2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLstInputP2.FormattingEnabled = True
        Me.chkLstInputP2.Items.AddRange(New Object() {"Bit", "Byte", "Word", "Long", "Const", "String", "Label"})
        Me.chkLstInputP2.Location = New System.Drawing.Point(179, 86)
        Me.chkLstInputP2.Name = "chkLstInputP2"
        Me.chkLstInputP2.Size = New System.Drawing.Size(57, 105)
        Me.chkLstInputP2.TabIndex = 88
        '
        'chkLstInputP4
        '
        Me.chkLstInputP4.BackColor = System.Drawing.SystemColors.Control
        Me.chkLstInputP4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLstInputP4.FormattingEnabled = True
        Me.chkLstInputP4.Items.AddRange(New Object() {"Bit", "Byte", "Word", "Long", "Const", "String", "Label"})
        Me.chkLstInputP4.Location = New System.Drawing.Point(309, 86)
        Me.chkLstInputP4.Name = "chkLstInputP4"
        Me.chkLstInputP4.Size = New System.Drawing.Size(57, 105)
        Me.chkLstInputP4.TabIndex = 90
        '
        'chkLstInputP3
        '
        Me.chkLstInputP3.BackColor = System.Drawing.SystemColors.Control
        Me.chkLstInputP3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLstInputP3.FormattingEnabled = True
        Me.chkLstInputP3.Items.AddRange(New Object() {"Bit", "Byte", "Word", "Long", "Const", "String", "Label"})
        Me.chkLstInputP3.Location = New System.Drawing.Point(244, 86)
        Me.chkLstInputP3.Name = "chkLstInputP3"
        Me.chkLstInputP3.Size = New System.Drawing.Size(57, 105)
        Me.chkLstInputP3.TabIndex = 89
        '
        'chkLstInputP5
        '
        Me.chkLstInputP5.BackColor = System.Drawing.SystemColors.Control
        Me.chkLstInputP5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.chkLstInputP5.FormattingEnabled = True
        Me.chkLstInputP5.Items.AddRange(New Object() {"Bit", "Byte", "Word", "Long", "Const", "String", "Label"})
        Me.chkLstInputP5.Location = New System.Drawing.Point(374, 86)
        Me.chkLstInputP5.Name = "chkLstInputP5"
        Me.chkLstInputP5.Size = New System.Drawing.Size(57, 105)
        Me.chkLstInputP5.TabIndex = 91
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(15, 201)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(416, 23)
        Me.Button1.TabIndex = 92
        Me.Button1.Text = "Generate Macros"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(15, 494)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(416, 23)
        Me.Button2.TabIndex = 93
        Me.Button2.Text = "Copy to clipboard"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 534)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.chkLstInputP5)
        Me.Controls.Add(Me.chkLstInputP4)
        Me.Controls.Add(Me.chkLstInputP3)
        Me.Controls.Add(Me.chkLstInputP2)
        Me.Controls.Add(Me.chkLstInputP1)
        Me.Controls.Add(Me.cmbP5)
        Me.Controls.Add(Me.cmbP4)
        Me.Controls.Add(Me.cmbP3)
        Me.Controls.Add(Me.cmbP2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbP1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtNameP5)
        Me.Controls.Add(Me.txtNameP4)
        Me.Controls.Add(Me.txtNameP3)
        Me.Controls.Add(Me.txtNameP2)
        Me.Controls.Add(Me.txtNameP1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtUserCommand)
        Me.Name = "Form1"
        Me.Text = "USERCOMMAND macro generator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtUserCommand As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNameP1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNameP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNameP3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNameP4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNameP5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmbP1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmbP2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbP4 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbP3 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbP5 As System.Windows.Forms.ComboBox
    Friend WithEvents chkLstInputP1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkLstInputP2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkLstInputP4 As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkLstInputP3 As System.Windows.Forms.CheckedListBox
    Friend WithEvents chkLstInputP5 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button

End Class
