<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registration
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
        Me.labelSerial = New System.Windows.Forms.Label()
        Me.textboxSerial = New System.Windows.Forms.TextBox()
        Me.labelName = New System.Windows.Forms.Label()
        Me.textboxName = New System.Windows.Forms.TextBox()
        Me.labelRegCode = New System.Windows.Forms.Label()
        Me.textboxRegCode = New System.Windows.Forms.TextBox()
        Me.buttonRegister = New System.Windows.Forms.Button()
        Me.buttonCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labelSerial
        '
        Me.labelSerial.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelSerial.Location = New System.Drawing.Point(12, 23)
        Me.labelSerial.Name = "labelSerial"
        Me.labelSerial.Size = New System.Drawing.Size(120, 13)
        Me.labelSerial.TabIndex = 0
        Me.labelSerial.Text = "Serial number:"
        '
        'textboxSerial
        '
        Me.textboxSerial.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxSerial.Location = New System.Drawing.Point(138, 20)
        Me.textboxSerial.Name = "textboxSerial"
        Me.textboxSerial.ReadOnly = True
        Me.textboxSerial.Size = New System.Drawing.Size(210, 23)
        Me.textboxSerial.TabIndex = 1
        Me.textboxSerial.TabStop = False
        '
        'labelName
        '
        Me.labelName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelName.Location = New System.Drawing.Point(12, 55)
        Me.labelName.Name = "labelName"
        Me.labelName.Size = New System.Drawing.Size(120, 13)
        Me.labelName.TabIndex = 2
        Me.labelName.Text = "Licensee name:"
        '
        'textboxName
        '
        Me.textboxName.BackColor = System.Drawing.Color.Yellow
        Me.textboxName.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxName.Location = New System.Drawing.Point(138, 52)
        Me.textboxName.Name = "textboxName"
        Me.textboxName.Size = New System.Drawing.Size(210, 23)
        Me.textboxName.TabIndex = 3
        '
        'labelRegCode
        '
        Me.labelRegCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelRegCode.Location = New System.Drawing.Point(12, 87)
        Me.labelRegCode.Name = "labelRegCode"
        Me.labelRegCode.Size = New System.Drawing.Size(120, 13)
        Me.labelRegCode.TabIndex = 4
        Me.labelRegCode.Text = "Registration code:"
        '
        'textboxRegCode
        '
        Me.textboxRegCode.BackColor = System.Drawing.Color.Yellow
        Me.textboxRegCode.Font = New System.Drawing.Font("MS Reference Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.textboxRegCode.Location = New System.Drawing.Point(138, 84)
        Me.textboxRegCode.Name = "textboxRegCode"
        Me.textboxRegCode.Size = New System.Drawing.Size(210, 23)
        Me.textboxRegCode.TabIndex = 5
        '
        'buttonRegister
        '
        Me.buttonRegister.BackColor = System.Drawing.Color.LightYellow
        Me.buttonRegister.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRegister.Location = New System.Drawing.Point(192, 125)
        Me.buttonRegister.Name = "buttonRegister"
        Me.buttonRegister.Size = New System.Drawing.Size(75, 23)
        Me.buttonRegister.TabIndex = 6
        Me.buttonRegister.Text = "Register"
        Me.buttonRegister.UseVisualStyleBackColor = False
        '
        'buttonCancel
        '
        Me.buttonCancel.BackColor = System.Drawing.Color.LightYellow
        Me.buttonCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonCancel.Location = New System.Drawing.Point(273, 125)
        Me.buttonCancel.Name = "buttonCancel"
        Me.buttonCancel.Size = New System.Drawing.Size(75, 23)
        Me.buttonCancel.TabIndex = 7
        Me.buttonCancel.Text = "Cancel"
        Me.buttonCancel.UseVisualStyleBackColor = False
        '
        'Registration
        '
        Me.AcceptButton = Me.buttonRegister
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.buttonCancel
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.buttonCancel)
        Me.Controls.Add(Me.buttonRegister)
        Me.Controls.Add(Me.textboxRegCode)
        Me.Controls.Add(Me.labelRegCode)
        Me.Controls.Add(Me.textboxName)
        Me.Controls.Add(Me.labelName)
        Me.Controls.Add(Me.textboxSerial)
        Me.Controls.Add(Me.labelSerial)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Registration"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register TireCodes"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labelSerial As System.Windows.Forms.Label
    Friend WithEvents textboxSerial As System.Windows.Forms.TextBox
    Friend WithEvents labelName As System.Windows.Forms.Label
    Friend WithEvents textboxName As System.Windows.Forms.TextBox
    Friend WithEvents labelRegCode As System.Windows.Forms.Label
    Friend WithEvents textboxRegCode As System.Windows.Forms.TextBox
    Friend WithEvents buttonRegister As System.Windows.Forms.Button
    Friend WithEvents buttonCancel As System.Windows.Forms.Button
End Class
