' Declares the designer-held parts of a Windows form: two independent DevExpress pivot grids,
' MisaViaPivot and DoctorsPivot, with data objects beside them. One is a DataView next to the
' typed dataset DsMisaVia1, and the other is a BindingSource next to the typed dataset DsDoctors1.
' Every column a grid can show is its own PivotGridField field. Being Partial, the class can hold
' the code that uses these fields in another part. ActivePivot can hold a reference to either
' grid, so code can act on one grid without naming it.
Partial Public Class CasesPivot
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any method with a Handles clause on this field is wired to whichever
    ''' grid the field holds. Assigning a new grid to the field moves those handlers from the old
    ''' grid to the new one.
    ''' </summary>
    Friend WithEvents MisaViaPivot As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' Anything bound through this DataView sees only the rows that pass its RowFilter, in its Sort
    ''' order. The table in DsMisaVia1 keeps all its rows, so counts taken from the view and from
    ''' the table can differ.
    ''' </summary>
    Friend WithEvents dvMisaVia As System.Data.DataView
    Friend WithEvents DsMisaVia1 As WindowsApplication1.dsMisaVia
    ''' <summary>
    ''' A PivotGridField shows data only once it is in a grid's Fields collection and bound to a
    ''' column. Declaring it here alone puts nothing on screen.
    ''' </summary>
    Friend WithEvents fieldtype As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fielddosol2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fielddocnumber3 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldentrydate6 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldaccountcode1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldaccountname1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldvaluenet As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldvaluevat As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldvaluetot As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fielddapdos1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fielddapdoc1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fielddapdate1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCostCenter As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldGroup As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldProject As DevExpress.XtraPivotGrid.PivotGridField
    ''' <summary>
    ''' A second grid whose fields, layout and filters are separate from MisaViaPivot's.
    ''' </summary>
    Friend WithEvents DoctorsPivot As DevExpress.XtraPivotGrid.PivotGridControl
    ''' <summary>
    ''' A BindingSource sits between a data source and controls. It tracks a current position and
    ''' can filter or sort what controls see without removing rows from the underlying table.
    ''' </summary>
    Friend WithEvents DoctorsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDoctors1 As WindowsApplication1.dsDoctors
    Friend WithEvents fieldCaseID As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldEntryDate7 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldExplanation As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCustomer As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAmountPayable As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAmountReceipt As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoctor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAmountDoctor As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoctorTax As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldReferee As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAmountReferee As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldAmountService As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMaterialIncome As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMaterialExpences As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldOperationExpences As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldOtherIncomes As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldTaxes As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldBalance1 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRefereeTax As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoctorBalance As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRefereeBalance As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldMaterialBalance As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoctorCash As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldCompanyCash As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldRefereeCash As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldDoctorBalance2 As DevExpress.XtraPivotGrid.PivotGridField
    Friend WithEvents fieldmunit As DevExpress.XtraPivotGrid.PivotGridField

    ''' <summary>
    ''' Dim at class level makes this Private and not WithEvents, so Handles clauses cannot target
    ''' it. It holds Nothing until assigned, and code reading it must allow for that. It stores a
    ''' reference, so assigning a grid shares that grid rather than copying it.
    ''' </summary>
    Dim ActivePivot As DevExpress.XtraPivotGrid.PivotGridControl

End Class
