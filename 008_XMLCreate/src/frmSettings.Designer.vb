<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.edtwsUserID = New System.Windows.Forms.TextBox
        Me.edtwsPassword = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtTraderID = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtwlUserID = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtWlPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnOK = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.edtMessageProcessUrl = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.edtMessageRetrieveUrl = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.edtTimeServiceURL = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(43, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Ws UserID"
        '
        'edtwsUserID
        '
        Me.edtwsUserID.Location = New System.Drawing.Point(108, 16)
        Me.edtwsUserID.Name = "edtwsUserID"
        Me.edtwsUserID.Size = New System.Drawing.Size(100, 20)
        Me.edtwsUserID.TabIndex = 1
        '
        'edtwsPassword
        '
        Me.edtwsPassword.Location = New System.Drawing.Point(108, 42)
        Me.edtwsPassword.Name = "edtwsPassword"
        Me.edtwsPassword.Size = New System.Drawing.Size(100, 20)
        Me.edtwsPassword.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(30, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Ws Password"
        '
        'edtTraderID
        '
        Me.edtTraderID.Location = New System.Drawing.Point(108, 68)
        Me.edtTraderID.Name = "edtTraderID"
        Me.edtTraderID.Size = New System.Drawing.Size(100, 20)
        Me.edtTraderID.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(53, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "TraderID"
        '
        'edtwlUserID
        '
        Me.edtwlUserID.Location = New System.Drawing.Point(108, 94)
        Me.edtwlUserID.Name = "edtwlUserID"
        Me.edtwlUserID.Size = New System.Drawing.Size(100, 20)
        Me.edtwlUserID.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(46, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Wl UserID"
        '
        'edtWlPassword
        '
        Me.edtWlPassword.Location = New System.Drawing.Point(108, 120)
        Me.edtWlPassword.Name = "edtWlPassword"
        Me.edtWlPassword.Size = New System.Drawing.Size(100, 20)
        Me.edtWlPassword.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Wl Password"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(108, 256)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 10
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label6.Location = New System.Drawing.Point(214, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(196, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Ο κωδικός χρήστη για τα web services"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label7.Location = New System.Drawing.Point(214, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(215, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Ο κωδικός ασφαλείας για τα web services"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label8.Location = New System.Drawing.Point(214, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Το ΑΦΜ ή EORI"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label9.Location = New System.Drawing.Point(214, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Ο κωδικός χρήστη για το ICIS"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label10.Location = New System.Drawing.Point(214, 124)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(173, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Ο κωδικός ασφαλείας για τα ICIS"
        '
        'edtMessageProcessUrl
        '
        Me.edtMessageProcessUrl.Location = New System.Drawing.Point(108, 178)
        Me.edtMessageProcessUrl.Name = "edtMessageProcessUrl"
        Me.edtMessageProcessUrl.Size = New System.Drawing.Size(279, 20)
        Me.edtMessageProcessUrl.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 181)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(61, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Process Url"
        '
        'edtMessageRetrieveUrl
        '
        Me.edtMessageRetrieveUrl.Location = New System.Drawing.Point(108, 202)
        Me.edtMessageRetrieveUrl.Name = "edtMessageRetrieveUrl"
        Me.edtMessageRetrieveUrl.Size = New System.Drawing.Size(279, 20)
        Me.edtMessageRetrieveUrl.TabIndex = 20
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 13)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Retrieve Url"
        '
        'edtTimeServiceURL
        '
        Me.edtTimeServiceURL.Location = New System.Drawing.Point(108, 225)
        Me.edtTimeServiceURL.Name = "edtTimeServiceURL"
        Me.edtTimeServiceURL.Size = New System.Drawing.Size(279, 20)
        Me.edtTimeServiceURL.TabIndex = 22
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 228)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "TimeService Url"
        '
        'frmSettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 308)
        Me.Controls.Add(Me.edtTimeServiceURL)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.edtMessageRetrieveUrl)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.edtMessageProcessUrl)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.edtWlPassword)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.edtwlUserID)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.edtTraderID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.edtwsPassword)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.edtwsUserID)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmSettings"
        Me.Text = "Ρυθμίσεις"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents edtwsUserID As System.Windows.Forms.TextBox
    Friend WithEvents edtwsPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtTraderID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents edtwlUserID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents edtWlPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnOK As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents edtMessageProcessUrl As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents edtMessageRetrieveUrl As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents edtTimeServiceURL As TextBox
    Friend WithEvents Label11 As Label
End Class
