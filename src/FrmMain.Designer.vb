<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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
        Me.LblBrDan = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'LblBrDan
        '
        Me.LblBrDan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LblBrDan.AutoSize = True
        Me.LblBrDan.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LblBrDan.Location = New System.Drawing.Point(28, 30)
        Me.LblBrDan.Margin = New System.Windows.Forms.Padding(0)
        Me.LblBrDan.Name = "LblBrDan"
        Me.LblBrDan.Padding = New System.Windows.Forms.Padding(15)
        Me.LblBrDan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblBrDan.Size = New System.Drawing.Size(223, 108)
        Me.LblBrDan.TabIndex = 0
        Me.LblBrDan.Text = "20000"
        Me.LblBrDan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(282, 167)
        Me.Controls.Add(Me.LblBrDan)
        Me.Name = "FrmMain"
        Me.Text = "Број"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblBrDan As System.Windows.Forms.Label

End Class
