<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetGsisData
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
        Me.edtVAT = New System.Windows.Forms.TextBox
        Me.btnGetData = New System.Windows.Forms.Button
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.edtName = New System.Windows.Forms.TextBox
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.edtDoyCode = New System.Windows.Forms.TextBox
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.edtProfession = New System.Windows.Forms.TextBox
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.edtAddressStreet = New System.Windows.Forms.TextBox
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.edtPhone = New System.Windows.Forms.TextBox
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.edtFax = New System.Windows.Forms.TextBox
        Me.edtDoyName = New System.Windows.Forms.TextBox
        Me.lblErrorDesc = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl
        Me.edtDiscreetTitle = New System.Windows.Forms.TextBox
        Me.edtAddressNo = New System.Windows.Forms.TextBox
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl
        Me.edtPostalCode = New System.Windows.Forms.TextBox
        Me.lbl = New DevExpress.XtraEditors.LabelControl
        Me.edtStartDate = New System.Windows.Forms.TextBox
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl
        Me.edtEndDate = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'edtVAT
        '
        Me.edtVAT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtVAT.Location = New System.Drawing.Point(99, 29)
        Me.edtVAT.Name = "edtVAT"
        Me.edtVAT.Size = New System.Drawing.Size(378, 20)
        Me.edtVAT.TabIndex = 0
        '
        'btnGetData
        '
        Me.btnGetData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGetData.Location = New System.Drawing.Point(497, 26)
        Me.btnGetData.Name = "btnGetData"
        Me.btnGetData.Size = New System.Drawing.Size(139, 23)
        Me.btnGetData.TabIndex = 1
        Me.btnGetData.Text = "Λήψη δεδομένων"
        Me.btnGetData.UseVisualStyleBackColor = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(30, 32)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Α.Φ.Μ."
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(30, 58)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Επωνυμία"
        '
        'edtName
        '
        Me.edtName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtName.Location = New System.Drawing.Point(99, 55)
        Me.edtName.Name = "edtName"
        Me.edtName.ReadOnly = True
        Me.edtName.Size = New System.Drawing.Size(378, 20)
        Me.edtName.TabIndex = 3
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(30, 111)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(21, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "ΔΟΥ"
        '
        'edtDoyCode
        '
        Me.edtDoyCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtDoyCode.Location = New System.Drawing.Point(99, 108)
        Me.edtDoyCode.Name = "edtDoyCode"
        Me.edtDoyCode.ReadOnly = True
        Me.edtDoyCode.Size = New System.Drawing.Size(163, 20)
        Me.edtDoyCode.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(30, 137)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Επάγγελμα"
        '
        'edtProfession
        '
        Me.edtProfession.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtProfession.Location = New System.Drawing.Point(99, 134)
        Me.edtProfession.Name = "edtProfession"
        Me.edtProfession.ReadOnly = True
        Me.edtProfession.Size = New System.Drawing.Size(378, 20)
        Me.edtProfession.TabIndex = 7
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(30, 163)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Διεύθυνση"
        '
        'edtAddressStreet
        '
        Me.edtAddressStreet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtAddressStreet.Location = New System.Drawing.Point(99, 160)
        Me.edtAddressStreet.Name = "edtAddressStreet"
        Me.edtAddressStreet.ReadOnly = True
        Me.edtAddressStreet.Size = New System.Drawing.Size(378, 20)
        Me.edtAddressStreet.TabIndex = 9
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(32, 212)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "Τηλέφωνο"
        '
        'edtPhone
        '
        Me.edtPhone.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtPhone.Location = New System.Drawing.Point(101, 209)
        Me.edtPhone.Name = "edtPhone"
        Me.edtPhone.ReadOnly = True
        Me.edtPhone.Size = New System.Drawing.Size(378, 20)
        Me.edtPhone.TabIndex = 11
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(32, 238)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Φαξ"
        '
        'edtFax
        '
        Me.edtFax.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtFax.Location = New System.Drawing.Point(101, 235)
        Me.edtFax.Name = "edtFax"
        Me.edtFax.ReadOnly = True
        Me.edtFax.Size = New System.Drawing.Size(378, 20)
        Me.edtFax.TabIndex = 13
        '
        'edtDoyName
        '
        Me.edtDoyName.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtDoyName.Location = New System.Drawing.Point(268, 108)
        Me.edtDoyName.Name = "edtDoyName"
        Me.edtDoyName.ReadOnly = True
        Me.edtDoyName.Size = New System.Drawing.Size(209, 20)
        Me.edtDoyName.TabIndex = 15
        '
        'lblErrorDesc
        '
        Me.lblErrorDesc.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblErrorDesc.Appearance.Options.UseForeColor = True
        Me.lblErrorDesc.Location = New System.Drawing.Point(30, 10)
        Me.lblErrorDesc.Name = "lblErrorDesc"
        Me.lblErrorDesc.Size = New System.Drawing.Size(219, 13)
        Me.lblErrorDesc.TabIndex = 16
        Me.lblErrorDesc.Text = "                                                                         "
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(30, 83)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl8.TabIndex = 18
        Me.LabelControl8.Text = "Διακρ. Τίτλος"
        '
        'edtDiscreetTitle
        '
        Me.edtDiscreetTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtDiscreetTitle.Location = New System.Drawing.Point(99, 80)
        Me.edtDiscreetTitle.Name = "edtDiscreetTitle"
        Me.edtDiscreetTitle.ReadOnly = True
        Me.edtDiscreetTitle.Size = New System.Drawing.Size(378, 20)
        Me.edtDiscreetTitle.TabIndex = 17
        '
        'edtAddressNo
        '
        Me.edtAddressNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtAddressNo.Location = New System.Drawing.Point(99, 184)
        Me.edtAddressNo.Name = "edtAddressNo"
        Me.edtAddressNo.ReadOnly = True
        Me.edtAddressNo.Size = New System.Drawing.Size(172, 20)
        Me.edtAddressNo.TabIndex = 19
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(31, 187)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "Αριθμός"
        '
        'LabelControl10
        '
        Me.LabelControl10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl10.Location = New System.Drawing.Point(289, 186)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl10.TabIndex = 22
        Me.LabelControl10.Text = "Τ.Κ."
        '
        'edtPostalCode
        '
        Me.edtPostalCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtPostalCode.Location = New System.Drawing.Point(315, 183)
        Me.edtPostalCode.Name = "edtPostalCode"
        Me.edtPostalCode.ReadOnly = True
        Me.edtPostalCode.Size = New System.Drawing.Size(162, 20)
        Me.edtPostalCode.TabIndex = 21
        '
        'lbl
        '
        Me.lbl.Location = New System.Drawing.Point(32, 264)
        Me.lbl.Name = "lbl"
        Me.lbl.Size = New System.Drawing.Size(37, 13)
        Me.lbl.TabIndex = 24
        Me.lbl.Text = "Έναρξη"
        '
        'edtStartDate
        '
        Me.edtStartDate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtStartDate.Location = New System.Drawing.Point(101, 261)
        Me.edtStartDate.Name = "edtStartDate"
        Me.edtStartDate.ReadOnly = True
        Me.edtStartDate.Size = New System.Drawing.Size(219, 20)
        Me.edtStartDate.TabIndex = 23
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Location = New System.Drawing.Point(326, 264)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl11.TabIndex = 26
        Me.LabelControl11.Text = "Λήξη"
        '
        'edtEndDate
        '
        Me.edtEndDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.edtEndDate.Location = New System.Drawing.Point(363, 261)
        Me.edtEndDate.Name = "edtEndDate"
        Me.edtEndDate.ReadOnly = True
        Me.edtEndDate.Size = New System.Drawing.Size(114, 20)
        Me.edtEndDate.TabIndex = 25
        '
        'frmGetGsisData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 308)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.edtEndDate)
        Me.Controls.Add(Me.lbl)
        Me.Controls.Add(Me.edtStartDate)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.edtPostalCode)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.edtAddressNo)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.edtDiscreetTitle)
        Me.Controls.Add(Me.lblErrorDesc)
        Me.Controls.Add(Me.edtDoyName)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.edtFax)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.edtPhone)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.edtAddressStreet)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.edtProfession)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.edtDoyCode)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.edtName)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.btnGetData)
        Me.Controls.Add(Me.edtVAT)
        Me.Name = "frmGetGsisData"
        Me.Text = "Λήψη στοιχείων από gsis"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents edtVAT As System.Windows.Forms.TextBox
    Friend WithEvents btnGetData As System.Windows.Forms.Button
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtName As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtDoyCode As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtProfession As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtAddressStreet As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtPhone As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtFax As System.Windows.Forms.TextBox
    Friend WithEvents edtDoyName As System.Windows.Forms.TextBox
    Friend WithEvents lblErrorDesc As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtDiscreetTitle As System.Windows.Forms.TextBox
    Friend WithEvents edtAddressNo As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtPostalCode As System.Windows.Forms.TextBox
    Friend WithEvents lbl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtStartDate As System.Windows.Forms.TextBox
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents edtEndDate As System.Windows.Forms.TextBox

End Class
