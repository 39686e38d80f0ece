Partial Class frmLayouts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCreate As System.Windows.Forms.Button
    Friend WithEvents btnRemove As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents DsLayouts1 As WindowsApplication1.dsLayouts
    Friend WithEvents DataView1 As System.Data.DataView
    Friend WithEvents colPivotType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLayoutName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLayout As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLayoutID As DevExpress.XtraGrid.Columns.GridColumn
    '
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl
        Me.DataView1 = New System.Data.DataView
        Me.DsLayouts1 = New WindowsApplication1.dsLayouts
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colPivotType = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLayoutName = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLayout = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colLayoutID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnRemove = New System.Windows.Forms.Button
        Me.btnCreate = New System.Windows.Forms.Button
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsLayouts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.DataView1
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.EmbeddedNavigator.Name = ""
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(600, 302)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DataView1
        '
        Me.DataView1.Table = Me.DsLayouts1.Layouts
        '
        'DsLayouts1
        '
        Me.DsLayouts1.DataSetName = "dsLayouts"
        Me.DsLayouts1.Locale = New System.Globalization.CultureInfo("en-US")
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPivotType, Me.colLayoutName, Me.colLayout, Me.colLayoutID})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colPivotType
        '
        Me.colPivotType.Caption = "PivotType"
        Me.colPivotType.FieldName = "PivotType"
        Me.colPivotType.Name = "colPivotType"
        Me.colPivotType.OptionsColumn.AllowEdit = False
        Me.colPivotType.OptionsColumn.ReadOnly = True
        Me.colPivotType.OptionsColumn.ShowInCustomizationForm = False
        '
        'colLayoutName
        '
        Me.colLayoutName.Caption = "Ονομασία"
        Me.colLayoutName.FieldName = "LayoutName"
        Me.colLayoutName.Name = "colLayoutName"
        Me.colLayoutName.OptionsColumn.AllowEdit = False
        Me.colLayoutName.OptionsColumn.ReadOnly = True
        Me.colLayoutName.Visible = True
        Me.colLayoutName.VisibleIndex = 0
        '
        'colLayout
        '
        Me.colLayout.Caption = "Layout"
        Me.colLayout.FieldName = "Layout"
        Me.colLayout.Name = "colLayout"
        Me.colLayout.OptionsColumn.AllowEdit = False
        Me.colLayout.OptionsColumn.ReadOnly = True
        Me.colLayout.OptionsColumn.ShowInCustomizationForm = False
        '
        'colLayoutID
        '
        Me.colLayoutID.Caption = "LayoutID"
        Me.colLayoutID.FieldName = "LayoutID"
        Me.colLayoutID.Name = "colLayoutID"
        Me.colLayoutID.OptionsColumn.AllowEdit = False
        Me.colLayoutID.OptionsColumn.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.btnApply)
        Me.Panel1.Controls.Add(Me.btnRemove)
        Me.Panel1.Controls.Add(Me.btnCreate)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 302)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(600, 40)
        Me.Panel1.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCancel.Location = New System.Drawing.Point(454, 8)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(128, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Άκυρο"
        '
        'btnApply
        '
        Me.btnApply.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnApply.Location = New System.Drawing.Point(308, 8)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(128, 24)
        Me.btnApply.TabIndex = 2
        Me.btnApply.Text = "Εφαρμογή"
        '
        'btnRemove
        '
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRemove.Location = New System.Drawing.Point(162, 8)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(128, 24)
        Me.btnRemove.TabIndex = 1
        Me.btnRemove.Text = "Διαγραφή"
        '
        'btnCreate
        '
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCreate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCreate.Location = New System.Drawing.Point(16, 8)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(128, 24)
        Me.btnCreate.TabIndex = 0
        Me.btnCreate.Text = "Δημιουργία"
        '
        'frmLayouts
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(600, 342)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmLayouts"
        Me.Text = "Layout"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsLayouts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
