' Fills a DevExpress report from a dataset. SetDataSource merges the caller's data into the
' report's own typed dataset DocT1. Each BeforePrint handler then reads the first T1_Operation or
' T1_Cargoes row of that dataset and sets one label's text just before it prints. SetDataSource
' must therefore run before printing, and each table is assumed to hold at least one row. The
' declaration type drives both the header labels set here and the text built by NormEdeType.
Partial Public Class rptT1
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub SetDataSource(ByVal dataSource As DataSet)
        ' Constraints are switched off before the merge, so rows whose keys or relations don't
        ' satisfy the schema are merged without raising an exception.
        DocT1.EnforceConstraints = False
        Me.DocT1.Merge(dataSource)
        ' Only a "T2L" declaration fills the document type number and the left title; any other
        ' type clears all three labels.
        If Me.DocT1.T1_Operation(0).DeclarationType = "T2L" Then
            Me.xrDocumentTypeNr.Text = "4"
            Me.xrDocumentTypeNrBottom.Text = "4"
            Me.xrDocTitleLeft.Text = "Αντίτυπο για το τελωνείο προορισμού"
        Else
            Me.xrDocumentTypeNr.Text = ""
            Me.xrDocumentTypeNrBottom.Text = ""
            Me.xrDocTitleLeft.Text = ""
        End If
    End Sub
    Private Sub xrContainerized_BeforePrint(ByVal sender As Object, _
                                           ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrContainerized.BeforePrint
        ' CBool converts the stored Containerized value, so True prints "1" and False prints "0".
        If CBool(DocT1.T1_Operation(0).Item("Containerized")) Then
            xrContainerized.Text = "1"
        Else
            xrContainerized.Text = "0"
        End If
    End Sub
    Private Sub xrPreviousDocument_BeforePrint(ByVal sender As Object, _
                                           ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrPreviousDocument.BeforePrint
        Dim r As docT1.T1_CargoesRow = DocT1.T1_Cargoes(0)
        ' With no previous documents the label is empty. With exactly one, its type and reference
        ' are joined by a dash. With two or more, the fixed code "00200" is printed instead of a
        ' list.
        If r.GetT1_PreviousDocumentsRows.Length > 0 Then
            If r.GetT1_PreviousDocumentsRows.Length > 1 Then
                xrPreviousDocument.Text = "00200"
            Else
                With r.GetT1_PreviousDocumentsRows(0)
                    xrPreviousDocument.Text = Convert.ToString(.Item("DocumentType")) & "-" _
                        & Convert.ToString(.Item("DocumentReference"))
                End With
            End If

        Else
            xrPreviousDocument.Text = ""

        End If


    End Sub
    Private Sub xrMsgReceiver_BeforePrint(ByVal sender As Object, _
                                          ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrMsgReceiver.BeforePrint
        ' A receiver of exactly four characters gets the "GR00" prefix, so "1234" becomes
        ' "GR001234"; any other length prints unchanged.
        If Me.DocT1.T1_Operation(0).MsgReceiver.Length = 4 Then
            xrMsgReceiver.Text = "GR00" & DocT1.T1_Operation(0).MsgReceiver

        Else
            xrMsgReceiver.Text = DocT1.T1_Operation(0).MsgReceiver
        End If
    End Sub
    Private Sub xrEDEType_BeforePrint(ByVal sender As Object, _
                                     ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrEDEType.BeforePrint
        xrEDEType.Text = NormEdeType()
    End Sub
    Private Function NormEdeType() As String
        ' T2L yields an empty string; any other type, e.g. "T1", yields the Greek heading followed
        ' by "(T1)".
        If Me.DocT1.T1_Operation(0).DeclarationType <> "T2L" Then
            Return "ΔΙΑΜΕΤΑΚΟΜΙΣΗ (" & Me.DocT1.T1_Operation(0).DeclarationType & ")"
        Else
            Return ""
        End If
    End Function
    Private Sub xrCertificates_BeforePrint(ByVal sender As Object, _
                                        ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrCertificates.BeforePrint
        Dim CS As List(Of String) = NormalizeCertificates(Me.DocT1.T1_Cargoes(0))
        ' The first two list entries are printed on separate lines, so the list must hold at least
        ' two.
        xrCertificates.Text = CS.Item(0) & vbCrLf & CS.Item(1)
    End Sub
    Private Sub xrSpecialMentions_BeforePrint(ByVal sender As Object, _
                                        ByVal e As System.Drawing.Printing.PrintEventArgs) Handles xrSpecialMentions.BeforePrint
        Dim CS As New List(Of String)
        CS = NormalizeSpecialMentions(Me.DocT1.T1_Cargoes(0))
        ' ΑΝ δεν είναι κενό το πεδίο σχόλια χρησιμοποιείται το ειδικές αναφορές από αυτό
        With Me.DocT1.T1_Cargoes(0)
            ' Line breaks are removed before the length check, so a field holding only blank lines
            ' counts as empty; when the field is used, its breaks become spaces.
            If Convert.ToString(.Item("SpecialMentions")).Replace(vbCrLf, "").Trim.Length > 0 Then
                xrSpecialMentions.Text = Convert.ToString(.Item("SpecialMentions")).Replace(vbCrLf, " ")
            Else

                xrSpecialMentions.Text = CS.Item(0) & vbCrLf & CS.Item(1)
            End If
        End With

    End Sub

End Class
