<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMicroBrowser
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
        Me.cmdOnlineServices = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'cmdOnlineServices
        '
        Me.cmdOnlineServices.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdOnlineServices.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOnlineServices.Location = New System.Drawing.Point(12, 12)
        Me.cmdOnlineServices.Name = "cmdOnlineServices"
        Me.cmdOnlineServices.Size = New System.Drawing.Size(106, 41)
        Me.cmdOnlineServices.TabIndex = 0
        Me.cmdOnlineServices.Text = "Online Services"
        Me.cmdOnlineServices.UseVisualStyleBackColor = False
        '
        'frmMicroBrowser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(284, 65)
        Me.Controls.Add(Me.cmdOnlineServices)
        Me.Name = "frmMicroBrowser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Micro Browser"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cmdOnlineServices As System.Windows.Forms.Button
End Class
