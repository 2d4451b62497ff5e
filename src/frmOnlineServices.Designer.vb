<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOnlineServices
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
        Me.brwScreen2 = New System.Windows.Forms.WebBrowser
        Me.cmdQuit = New System.Windows.Forms.Button
        Me.cmdWinLive = New System.Windows.Forms.Button
        Me.cmdDropBox = New System.Windows.Forms.Button
        Me.cmdGoogleMail = New System.Windows.Forms.Button
        Me.cmdGoogleDocs = New System.Windows.Forms.Button
        Me.cmdZoho = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'brwScreen2
        '
        Me.brwScreen2.Location = New System.Drawing.Point(124, 12)
        Me.brwScreen2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwScreen2.Name = "brwScreen2"
        Me.brwScreen2.Size = New System.Drawing.Size(862, 405)
        Me.brwScreen2.TabIndex = 6
        '
        'cmdQuit
        '
        Me.cmdQuit.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdQuit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdQuit.Location = New System.Drawing.Point(913, 423)
        Me.cmdQuit.Name = "cmdQuit"
        Me.cmdQuit.Size = New System.Drawing.Size(73, 25)
        Me.cmdQuit.TabIndex = 7
        Me.cmdQuit.Text = "Quit"
        Me.cmdQuit.UseVisualStyleBackColor = False
        '
        'cmdWinLive
        '
        Me.cmdWinLive.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdWinLive.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdWinLive.Location = New System.Drawing.Point(12, 153)
        Me.cmdWinLive.Name = "cmdWinLive"
        Me.cmdWinLive.Size = New System.Drawing.Size(106, 41)
        Me.cmdWinLive.TabIndex = 4
        Me.cmdWinLive.Text = "Windows Live Office"
        Me.cmdWinLive.UseVisualStyleBackColor = False
        '
        'cmdDropBox
        '
        Me.cmdDropBox.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdDropBox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdDropBox.Location = New System.Drawing.Point(12, 12)
        Me.cmdDropBox.Name = "cmdDropBox"
        Me.cmdDropBox.Size = New System.Drawing.Size(106, 41)
        Me.cmdDropBox.TabIndex = 8
        Me.cmdDropBox.Text = "DropBox"
        Me.cmdDropBox.UseVisualStyleBackColor = False
        '
        'cmdGoogleMail
        '
        Me.cmdGoogleMail.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdGoogleMail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoogleMail.Location = New System.Drawing.Point(12, 106)
        Me.cmdGoogleMail.Name = "cmdGoogleMail"
        Me.cmdGoogleMail.Size = New System.Drawing.Size(106, 41)
        Me.cmdGoogleMail.TabIndex = 9
        Me.cmdGoogleMail.Text = "Google Mail"
        Me.cmdGoogleMail.UseVisualStyleBackColor = False
        '
        'cmdGoogleDocs
        '
        Me.cmdGoogleDocs.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdGoogleDocs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGoogleDocs.Location = New System.Drawing.Point(12, 59)
        Me.cmdGoogleDocs.Name = "cmdGoogleDocs"
        Me.cmdGoogleDocs.Size = New System.Drawing.Size(106, 41)
        Me.cmdGoogleDocs.TabIndex = 10
        Me.cmdGoogleDocs.Text = "Google Docs"
        Me.cmdGoogleDocs.UseVisualStyleBackColor = False
        '
        'cmdZoho
        '
        Me.cmdZoho.BackColor = System.Drawing.Color.LimeGreen
        Me.cmdZoho.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdZoho.Location = New System.Drawing.Point(12, 200)
        Me.cmdZoho.Name = "cmdZoho"
        Me.cmdZoho.Size = New System.Drawing.Size(106, 41)
        Me.cmdZoho.TabIndex = 11
        Me.cmdZoho.Text = "Zoho Services"
        Me.cmdZoho.UseVisualStyleBackColor = False
        '
        'frmOnlineServices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(998, 451)
        Me.Controls.Add(Me.cmdZoho)
        Me.Controls.Add(Me.cmdGoogleDocs)
        Me.Controls.Add(Me.cmdGoogleMail)
        Me.Controls.Add(Me.cmdDropBox)
        Me.Controls.Add(Me.cmdQuit)
        Me.Controls.Add(Me.brwScreen2)
        Me.Controls.Add(Me.cmdWinLive)
        Me.Name = "frmOnlineServices"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Online Services"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents brwScreen2 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdQuit As System.Windows.Forms.Button
    Friend WithEvents cmdWinLive As System.Windows.Forms.Button
    Friend WithEvents cmdDropBox As System.Windows.Forms.Button
    Friend WithEvents cmdGoogleMail As System.Windows.Forms.Button
    Friend WithEvents cmdGoogleDocs As System.Windows.Forms.Button
    Friend WithEvents cmdZoho As System.Windows.Forms.Button
End Class
