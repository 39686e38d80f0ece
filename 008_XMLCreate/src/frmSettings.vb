''' <summary>
''' Lets the user edit stored credentials, a trader ID and three service endpoint addresses. On
''' load, each saved setting fills its text box. On OK, the boxes are written back under the same
''' setting names, saved, and the form closes.
''' </summary>
Public Class frmSettings

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        My.Settings.Item("WSUSERID") = edtwsUserID.Text
        My.Settings.Item("WSPASSWORD") = edtwsPassword.Text
        My.Settings.Item("TRADERID") = edtTraderID.Text
        My.Settings.Item("WLUSERID") = edtwlUserID.Text
        My.Settings.Item("WLPASSWORD") = edtWlPassword.Text

        ' These string keys are not checked at compile time, so each one must exactly match the
        ' setting property that Load reads into the same box.
        My.Settings.Item("XMLCreate_gr_gsis_www2_MessageProcessorService") = edtMessageProcessUrl.Text
        My.Settings.Item("XMLCreate_gr_gsis_www21_MovementRetrievalService") = edtMessageRetrieveUrl.Text
        My.Settings.Item("XMLCreate_gr_gsis_www3_TimeService") = edtTimeServiceURL.Text

        ' Without Save, the new values would last only until the application exits.
        My.Settings.Save()
        Me.Close()


    End Sub

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        edtwsUserID.Text = My.Settings.WSUSERID
        edtwsPassword.Text = My.Settings.WSPASSWORD
        edtTraderID.Text = My.Settings.TRADERID
        edtwlUserID.Text = My.Settings.WLUSERID
        edtWlPassword.Text = My.Settings.WLPASSWORD

        edtMessageProcessUrl.Text = My.Settings.XMLCreate_gr_gsis_www2_MessageProcessorService
        edtMessageRetrieveUrl.Text = My.Settings.XMLCreate_gr_gsis_www21_MovementRetrievalService
        edtTimeServiceURL.Text = My.Settings.XMLCreate_gr_gsis_www3_TimeService

    End Sub
End Class
