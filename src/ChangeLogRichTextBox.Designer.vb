<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeLogRichTextBox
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
        Me.richtextboxChangeLog = New System.Windows.Forms.RichTextBox()
        Me.buttonChangeLogClose = New System.Windows.Forms.Button()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.TireCodesChangeLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'richtextboxChangeLog
        '
        Me.richtextboxChangeLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.richtextboxChangeLog.BackColor = System.Drawing.Color.White
        Me.richtextboxChangeLog.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.richtextboxChangeLog.Location = New System.Drawing.Point(8, 37)
        Me.richtextboxChangeLog.Name = "richtextboxChangeLog"
        Me.richtextboxChangeLog.ReadOnly = True
        Me.richtextboxChangeLog.Size = New System.Drawing.Size(624, 419)
        Me.richtextboxChangeLog.TabIndex = 1
        Me.richtextboxChangeLog.Text = ""
        '
        'buttonChangeLogClose
        '
        Me.buttonChangeLogClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.buttonChangeLogClose.BackColor = System.Drawing.SystemColors.ControlLight
        Me.buttonChangeLogClose.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.buttonChangeLogClose.Location = New System.Drawing.Point(557, 468)
        Me.buttonChangeLogClose.Name = "buttonChangeLogClose"
        Me.buttonChangeLogClose.Size = New System.Drawing.Size(75, 23)
        Me.buttonChangeLogClose.TabIndex = 2
        Me.buttonChangeLogClose.Text = "Close"
        Me.buttonChangeLogClose.UseVisualStyleBackColor = False
        '
        'MenuStrip
        '
        Me.MenuStrip.BackColor = System.Drawing.Color.Black
        Me.MenuStrip.Enabled = False
        Me.MenuStrip.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TireCodesChangeLogToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(641, 24)
        Me.MenuStrip.TabIndex = 3
        Me.MenuStrip.Text = "TireCodes Change Log"
        '
        'TireCodesChangeLogToolStripMenuItem
        '
        Me.TireCodesChangeLogToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.TireCodesChangeLogToolStripMenuItem.Name = "TireCodesChangeLogToolStripMenuItem"
        Me.TireCodesChangeLogToolStripMenuItem.Size = New System.Drawing.Size(160, 20)
        Me.TireCodesChangeLogToolStripMenuItem.Text = "TireCodes Change Log"
        '
        'ChangeLogRichTextBox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(641, 501)
        Me.ControlBox = False
        Me.Controls.Add(Me.buttonChangeLogClose)
        Me.Controls.Add(Me.richtextboxChangeLog)
        Me.Controls.Add(Me.MenuStrip)
        Me.Location = New System.Drawing.Point(100, 100)
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangeLogRichTextBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents richtextboxChangeLog As System.Windows.Forms.RichTextBox
    Friend WithEvents buttonChangeLogClose As System.Windows.Forms.Button
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents TireCodesChangeLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
