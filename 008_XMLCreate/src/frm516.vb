Public Class frm516

    Public Sub New(ByVal ds As doc516)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Doc5161.Clear()
        ' Constraints are off so Merge accepts rows that break keys or relations.
        Doc5161.EnforceConstraints = False
        Doc5161.Merge(ds)


    End Sub
End Class
