<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeedBack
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
        Me.btnFeedBack = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.edtSubmittedXML = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.edtRejection = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtSubmittedAscii = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ErrorCodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErrorDescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DsErrors1 = New XMLCreate.dsErrors
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsErrors1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnFeedBack
        '
        Me.btnFeedBack.Location = New System.Drawing.Point(74, 9)
        Me.btnFeedBack.Name = "btnFeedBack"
        Me.btnFeedBack.Size = New System.Drawing.Size(183, 35)
        Me.btnFeedBack.TabIndex = 0
        Me.btnFeedBack.Text = "Feedback"
        Me.btnFeedBack.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(340, 9)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(168, 35)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Κλείσιμο"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.edtSubmittedXML)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.edtRejection)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.edtSubmittedAscii)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(705, 121)
        Me.Panel1.TabIndex = 2
        '
        'edtSubmittedXML
        '
        Me.edtSubmittedXML.Location = New System.Drawing.Point(413, 20)
        Me.edtSubmittedXML.Name = "edtSubmittedXML"
        Me.edtSubmittedXML.Size = New System.Drawing.Size(280, 20)
        Me.edtSubmittedXML.TabIndex = 16
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(378, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "XML"
        '
        'edtRejection
        '
        Me.edtRejection.Location = New System.Drawing.Point(139, 52)
        Me.edtRejection.Multiline = True
        Me.edtRejection.Name = "edtRejection"
        Me.edtRejection.Size = New System.Drawing.Size(554, 63)
        Me.edtRejection.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Αποτέλεσμα Υποβολής"
        '
        'edtSubmittedAscii
        '
        Me.edtSubmittedAscii.Location = New System.Drawing.Point(139, 20)
        Me.edtSubmittedAscii.Name = "edtSubmittedAscii"
        Me.edtSubmittedAscii.Size = New System.Drawing.Size(233, 20)
        Me.edtSubmittedAscii.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(93, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Ascii"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGridView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 121)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(705, 270)
        Me.Panel2.TabIndex = 3
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ErrorCodeDataGridViewTextBoxColumn, Me.ErrorDescriptionDataGridViewTextBoxColumn, Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn})
        Me.DataGridView1.DataMember = "ProcessingErrors"
        Me.DataGridView1.DataSource = Me.DsErrors1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(705, 270)
        Me.DataGridView1.TabIndex = 0
        '
        'ErrorCodeDataGridViewTextBoxColumn
        '
        Me.ErrorCodeDataGridViewTextBoxColumn.DataPropertyName = "errorCode"
        Me.ErrorCodeDataGridViewTextBoxColumn.HeaderText = "Κωδικός Σφάλματος"
        Me.ErrorCodeDataGridViewTextBoxColumn.Name = "ErrorCodeDataGridViewTextBoxColumn"
        '
        'ErrorDescriptionDataGridViewTextBoxColumn
        '
        Me.ErrorDescriptionDataGridViewTextBoxColumn.DataPropertyName = "errorDescription"
        Me.ErrorDescriptionDataGridViewTextBoxColumn.HeaderText = "Περιγραφή"
        Me.ErrorDescriptionDataGridViewTextBoxColumn.Name = "ErrorDescriptionDataGridViewTextBoxColumn"
        Me.ErrorDescriptionDataGridViewTextBoxColumn.Width = 500
        '
        'ErrorCodeSpecifiedDataGridViewCheckBoxColumn
        '
        Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn.DataPropertyName = "errorCodeSpecified"
        Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn.HeaderText = "errorCodeSpecified"
        Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn.Name = "ErrorCodeSpecifiedDataGridViewCheckBoxColumn"
        Me.ErrorCodeSpecifiedDataGridViewCheckBoxColumn.Visible = False
        '
        'DsErrors1
        '
        Me.DsErrors1.DataSetName = "dsErrors"
        Me.DsErrors1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnFeedBack)
        Me.Panel3.Controls.Add(Me.btnClose)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 341)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(705, 50)
        Me.Panel3.TabIndex = 4
        '
        'frmFeedBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(705, 391)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmFeedBack"
        Me.Text = "Υποβολή Αρχείου"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsErrors1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnFeedBack As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents edtRejection As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtSubmittedAscii As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents edtSubmittedXML As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DsErrors1 As XMLCreate.dsErrors
    Friend WithEvents ErrorCodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorDescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorCodeSpecifiedDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
