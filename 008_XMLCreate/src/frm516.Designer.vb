<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm516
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Doc5161 = New XMLCreate.doc516
        Me.DataView1 = New System.Data.DataView
        Me.colErrType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colErrPointer = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colReason = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Doc5161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableWithoutHeaderText
        Me.DataGridView1.ColumnHeadersHeight = 30
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colErrType, Me.colErrPointer, Me.colReason, Me.colValue})
        Me.DataGridView1.DataSource = Me.DataView1
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowTemplate.Height = 50
        Me.DataGridView1.Size = New System.Drawing.Size(643, 387)
        Me.DataGridView1.TabIndex = 0
        '
        'Doc5161
        '
        Me.Doc5161.DataSetName = "doc516"
        Me.Doc5161.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataView1
        '
        Me.DataView1.Table = Me.Doc5161.FUNERRER1
        '
        'colErrType
        '
        Me.colErrType.DataPropertyName = "ErrTypER11"
        Me.colErrType.HeaderText = "Τύπος Σφάλματος"
        Me.colErrType.Name = "colErrType"
        Me.colErrType.ReadOnly = True
        '
        'colErrPointer
        '
        Me.colErrPointer.DataPropertyName = "ErrPoiER12"
        Me.colErrPointer.HeaderText = "Οντότητα"
        Me.colErrPointer.Name = "colErrPointer"
        Me.colErrPointer.ReadOnly = True
        '
        'colReason
        '
        Me.colReason.DataPropertyName = "ErrReaER13"
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colReason.DefaultCellStyle = DataGridViewCellStyle2
        Me.colReason.HeaderText = "Αιτιολογία"
        Me.colReason.MinimumWidth = 200
        Me.colReason.Name = "colReason"
        Me.colReason.ReadOnly = True
        '
        'colValue
        '
        Me.colValue.DataPropertyName = "OriAttValER14"
        Me.colValue.HeaderText = "Τιμή πεδίου"
        Me.colValue.Name = "colValue"
        Me.colValue.ReadOnly = True
        '
        'frm516
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(643, 387)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frm516"
        Me.Text = "Μηνυμα Απορριψης"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Doc5161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Doc5161 As XMLCreate.doc516
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents colErrType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colErrPointer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colReason As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
