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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnSettings = New System.Windows.Forms.Button
        Me.btnRetriveXML = New System.Windows.Forms.Button
        Me.btnLoadEDEDisk = New System.Windows.Forms.Button
        Me.bntSubmit = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button1 = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.edtMessageType = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.chkPrintOnSave = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.edtOutFolderPath = New System.Windows.Forms.TextBox
        Me.edtInFolderPath = New System.Windows.Forms.TextBox
        Me.edtDeclarationPlace = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnSaveWHSettings = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.WarehouseIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarehouseType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarehouseDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarehouseCustom = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DsConfiguration1 = New XMLCreate.dsConfiguration
        Me.Label5 = New System.Windows.Forms.Label
        Me.edtT2LDocument = New System.Windows.Forms.TextBox
        Me.edtT2LSignature = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsConfiguration1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnSettings
        '
        Me.btnSettings.Image = My.Resources.Resources.Utilities_icon
        Me.btnSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSettings.Location = New System.Drawing.Point(287, 369)
        Me.btnSettings.Name = "btnSettings"
        Me.btnSettings.Size = New System.Drawing.Size(243, 30)
        Me.btnSettings.TabIndex = 6
        Me.btnSettings.Text = "Ρυθμίσεις Web Access (ICIS Net)"
        Me.btnSettings.UseVisualStyleBackColor = True
        '
        'btnRetriveXML
        '
        Me.btnRetriveXML.Image = CType(resources.GetObject("btnRetriveXML.Image"), System.Drawing.Image)
        Me.btnRetriveXML.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRetriveXML.Location = New System.Drawing.Point(19, 226)
        Me.btnRetriveXML.Name = "btnRetriveXML"
        Me.btnRetriveXML.Size = New System.Drawing.Size(249, 48)
        Me.btnRetriveXML.TabIndex = 5
        Me.btnRetriveXML.Text = "Αναζητηση MRN"
        Me.btnRetriveXML.UseVisualStyleBackColor = True
        '
        'btnLoadEDEDisk
        '
        Me.btnLoadEDEDisk.Image = My.Resources.Resources.disk_icon
        Me.btnLoadEDEDisk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLoadEDEDisk.Location = New System.Drawing.Point(19, 29)
        Me.btnLoadEDEDisk.Name = "btnLoadEDEDisk"
        Me.btnLoadEDEDisk.Size = New System.Drawing.Size(249, 48)
        Me.btnLoadEDEDisk.TabIndex = 4
        Me.btnLoadEDEDisk.Text = "Φόρτωση Αρχείου (ASCII)"
        Me.btnLoadEDEDisk.UseVisualStyleBackColor = True
        '
        'bntSubmit
        '
        Me.bntSubmit.Image = My.Resources.Resources.Misc_Web_Database_icon
        Me.bntSubmit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bntSubmit.Location = New System.Drawing.Point(19, 93)
        Me.bntSubmit.Name = "bntSubmit"
        Me.bntSubmit.Size = New System.Drawing.Size(249, 49)
        Me.bntSubmit.TabIndex = 3
        Me.bntSubmit.Text = "Υποβολή XML"
        Me.bntSubmit.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(561, 433)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.btnPrint)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.edtMessageType)
        Me.TabPage1.Controls.Add(Me.bntSubmit)
        Me.TabPage1.Controls.Add(Me.btnLoadEDEDisk)
        Me.TabPage1.Controls.Add(Me.btnRetriveXML)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(553, 407)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Υποβολή"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = My.Resources.Resources.disk_icon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(19, 353)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(249, 48)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "Load XML (debug)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Image = My.Resources.Resources.disk_icon
        Me.btnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPrint.Location = New System.Drawing.Point(19, 290)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(249, 48)
        Me.btnPrint.TabIndex = 8
        Me.btnPrint.Text = "Εκτυπωση Διασάφησης"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(137, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Επιλέξτε Τύπο Μυνήματος"
        '
        'edtMessageType
        '
        Me.edtMessageType.FormattingEnabled = True
        Me.edtMessageType.Location = New System.Drawing.Point(19, 199)
        Me.edtMessageType.Name = "edtMessageType"
        Me.edtMessageType.Size = New System.Drawing.Size(249, 21)
        Me.edtMessageType.TabIndex = 6
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.edtT2LSignature)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.edtT2LDocument)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.chkPrintOnSave)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.edtOutFolderPath)
        Me.TabPage2.Controls.Add(Me.edtInFolderPath)
        Me.TabPage2.Controls.Add(Me.edtDeclarationPlace)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.btnSaveWHSettings)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.btnSettings)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(553, 407)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ρυθμίσεις"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'chkPrintOnSave
        '
        Me.chkPrintOnSave.AutoSize = True
        Me.chkPrintOnSave.Location = New System.Drawing.Point(11, 346)
        Me.chkPrintOnSave.Name = "chkPrintOnSave"
        Me.chkPrintOnSave.Size = New System.Drawing.Size(192, 17)
        Me.chkPrintOnSave.TabIndex = 15
        Me.chkPrintOnSave.Text = "Εκτυπωση κατα την καταχωρηση"
        Me.chkPrintOnSave.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 272)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Διαδρομή αρχείων XML"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 235)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Διαδρομή αρχειων ASCII"
        '
        'edtOutFolderPath
        '
        Me.edtOutFolderPath.Location = New System.Drawing.Point(158, 269)
        Me.edtOutFolderPath.Name = "edtOutFolderPath"
        Me.edtOutFolderPath.Size = New System.Drawing.Size(240, 20)
        Me.edtOutFolderPath.TabIndex = 12
        '
        'edtInFolderPath
        '
        Me.edtInFolderPath.Location = New System.Drawing.Point(158, 232)
        Me.edtInFolderPath.Name = "edtInFolderPath"
        Me.edtInFolderPath.Size = New System.Drawing.Size(240, 20)
        Me.edtInFolderPath.TabIndex = 11
        '
        'edtDeclarationPlace
        '
        Me.edtDeclarationPlace.Location = New System.Drawing.Point(158, 193)
        Me.edtDeclarationPlace.Name = "edtDeclarationPlace"
        Me.edtDeclarationPlace.Size = New System.Drawing.Size(240, 20)
        Me.edtDeclarationPlace.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Τόπος Υποβολής"
        '
        'btnSaveWHSettings
        '
        Me.btnSaveWHSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSaveWHSettings.Location = New System.Drawing.Point(11, 369)
        Me.btnSaveWHSettings.Name = "btnSaveWHSettings"
        Me.btnSaveWHSettings.Size = New System.Drawing.Size(243, 30)
        Me.btnSaveWHSettings.TabIndex = 8
        Me.btnSaveWHSettings.Text = "Αποθήκευση Παραμέτρων"
        Me.btnSaveWHSettings.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WarehouseIDDataGridViewTextBoxColumn, Me.WarehouseType, Me.WarehouseDateDataGridViewTextBoxColumn, Me.WarehouseCustom})
        Me.DataGridView1.Location = New System.Drawing.Point(9, 27)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(453, 150)
        Me.DataGridView1.TabIndex = 7
        '
        'WarehouseIDDataGridViewTextBoxColumn
        '
        Me.WarehouseIDDataGridViewTextBoxColumn.DataPropertyName = "WarehouseID"
        Me.WarehouseIDDataGridViewTextBoxColumn.HeaderText = "Κωδ.Αποθήκης"
        Me.WarehouseIDDataGridViewTextBoxColumn.Name = "WarehouseIDDataGridViewTextBoxColumn"
        '
        'WarehouseType
        '
        Me.WarehouseType.DataPropertyName = "WarehouseType"
        Me.WarehouseType.HeaderText = "Τύπος Αποθηκης"
        Me.WarehouseType.Name = "WarehouseType"
        '
        'WarehouseDateDataGridViewTextBoxColumn
        '
        Me.WarehouseDateDataGridViewTextBoxColumn.DataPropertyName = "WarehouseDate"
        Me.WarehouseDateDataGridViewTextBoxColumn.HeaderText = "Ημ/νια Αδειας"
        Me.WarehouseDateDataGridViewTextBoxColumn.Name = "WarehouseDateDataGridViewTextBoxColumn"
        Me.WarehouseDateDataGridViewTextBoxColumn.ValueType = GetType(Date)
        '
        'WarehouseCustom
        '
        Me.WarehouseCustom.DataPropertyName = "WarehouseCustom"
        Me.WarehouseCustom.HeaderText = "Κωδ.Τελωνείου"
        Me.WarehouseCustom.Name = "WarehouseCustom"
        '
        'DsConfiguration1
        '
        Me.DsConfiguration1.DataSetName = "dsConfiguration"
        Me.DsConfiguration1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 321)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Αδεια T2L"
        '
        'edtT2LDocument
        '
        Me.edtT2LDocument.Location = New System.Drawing.Point(158, 314)
        Me.edtT2LDocument.Name = "edtT2LDocument"
        Me.edtT2LDocument.Size = New System.Drawing.Size(240, 20)
        Me.edtT2LDocument.TabIndex = 17
        '
        'edtT2LSignature
        '
        Me.edtT2LSignature.Location = New System.Drawing.Point(158, 291)
        Me.edtT2LSignature.Name = "edtT2LSignature"
        Me.edtT2LSignature.Size = New System.Drawing.Size(240, 20)
        Me.edtT2LSignature.TabIndex = 19
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 298)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Σφραγιδα T2L"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(561, 433)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Ηλεκτρονική υποβολή Διασαφησεων"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsConfiguration1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents bntSubmit As System.Windows.Forms.Button
    Friend WithEvents btnLoadEDEDisk As System.Windows.Forms.Button
    Friend WithEvents btnRetriveXML As System.Windows.Forms.Button
    Friend WithEvents btnSettings As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnSaveWHSettings As System.Windows.Forms.Button
    Friend WithEvents DsConfiguration1 As XMLCreate.dsConfiguration
    Friend WithEvents WarehouseIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseDateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarehouseCustom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents edtDeclarationPlace As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents edtOutFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents edtInFolderPath As System.Windows.Forms.TextBox
    Friend WithEvents edtMessageType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkPrintOnSave As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents edtT2LSignature As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents edtT2LDocument As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
