Imports System.Reflection

' Answers the windows the web and manifest jobs open while a test waits on them: Mono's Open and
' Save As dialogs get a path typed in, InputBox its text, each message box its button (its text is
' kept), frmFeedBack and frm516 are read and closed (or frmFeedBack's feedback button is clicked).
Public Class AnsweredDialogs
    Implements IDisposable

    Private WithEvents ticker As New Timer With {.Interval = 100}
    Public OpenPath As String
    Public SavePath As String
    Public InputText As String
    Public MessageButton As String = "OK"
    Public PostFeedback As Boolean
    Public ReadOnly Messages As New List(Of String)
    Public FeedbackText As String
    Public FeedbackErrors As New List(Of String)
    Public RejectionErrors As New List(Of String)

    Public Sub New()
        ticker.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ticker.Dispose()
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs) Handles ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim buttons = f.Controls.OfType(Of Button)()
            If TypeOf f Is XMLCreate.frmFeedBack Then
                FeedbackText = f.Controls.Find("edtRejection", True)(0).Text
                Dim grid = CType(f.Controls.Find("DataGridView1", True)(0), DataGridView)
                For Each r As DataRow In CType(grid.DataSource, DataSet).Tables(grid.DataMember).Rows
                    FeedbackErrors.Add(r("errorCode").ToString() & " " & r("errorDescription").ToString())
                Next
                If PostFeedback Then
                    PostFeedback = False
                    ' Clicked once this tick is over, so that a message box the click opens is answered too.
                    f.BeginInvoke(New MethodInvoker(AddressOf CType(f.Controls.Find("btnFeedBack", True)(0), Button).PerformClick))
                Else
                    f.Close()
                End If
            ElseIf TypeOf f Is XMLCreate.frm516 Then
                Dim grid = CType(f.Controls.Find("DataGridView1", True)(0), DataGridView)
                For Each r As DataRowView In CType(grid.DataSource, DataView)
                    RejectionErrors.Add(r("ErrTypER11").ToString() & " " & r("ErrReaER13").ToString())
                Next
                f.Close()
            ElseIf f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                buttons.First(Function(b) b.Text = MessageButton).PerformClick()
            ElseIf (f.Text = "Open" AndAlso OpenPath IsNot Nothing) OrElse (f.Text = "Save As" AndAlso SavePath IsNot Nothing) Then
                f.Controls.OfType(Of ComboBox)().First(Function(c) c.Text.EndsWith(".xml") OrElse c.Text.EndsWith(".txt")).Text = If(f.Text = "Open", OpenPath, SavePath)
                buttons.First(Function(b) b.Text = If(f.Text = "Open", "Open", "Save")).PerformClick()
            ElseIf f.Modal AndAlso f.Controls.OfType(Of TextBox)().Count() = 1 AndAlso InputText IsNot Nothing Then
                f.Controls.OfType(Of TextBox)().Single().Text = InputText
                buttons.First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub
End Class
