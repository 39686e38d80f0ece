Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UI

''' <summary>
''' One label per LabelTable row: customer and item name above the barcode, fiscal code below it.
''' Each label is one page of the label's size (inches, 100 report units an inch).
''' </summary>
Public Class rptBarCodes
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>Sizes the page, the band and its controls for labels of LabelWidth x LabelHeight
    ''' holding a barcode of BarCodeWidth x BarCodeHeight drawn with the named symbology.</summary>
    Public Sub SetLayout(ByVal BarCodeWidth As Decimal, ByVal BarCodeHeight As Decimal, ByVal LabelWidth As Decimal, ByVal LabelHeight As Decimal, ByVal Symbology As String)
        Dim lw As Single = CSng(LabelWidth * 100), lh As Single = CSng(LabelHeight * 100)
        Dim bw As Single = CSng(BarCodeWidth * 100), bh As Single = CSng(BarCodeHeight * 100)
        Me.PageWidth = CInt(Math.Ceiling(lw))
        Me.PageHeight = CInt(Math.Ceiling(lh))
        Me.Detail.HeightF = lh

        ' The height left beside the barcode is shared by the three text lines.
        Dim line As Single = (lh - bh) / 3
        Dim fontSize As Single = Math.Min(9.0!, line * 0.72! * 0.8!)
        Dim y As Single = 0
        For Each lbl As XRLabel In New XRLabel() {xrCustomer, xrItemName, Nothing, xrFiscalCode}
            If lbl Is Nothing Then
                xrBarCode.LocationFloat = New DevExpress.Utils.PointFloat((lw - bw) / 2, y)
                xrBarCode.SizeF = New SizeF(bw, bh)
                y += bh
            Else
                lbl.LocationFloat = New DevExpress.Utils.PointFloat(0, y)
                lbl.SizeF = New SizeF(lw, line)
                lbl.Visible = fontSize >= 1
                If lbl.Visible Then lbl.Font = New Font("Arial", fontSize)
                y += line
            End If
        Next
        xrBarCode.Symbology = GetSymbology(Symbology)
    End Sub

    Private Function GetSymbology(ByVal name As String) As BarCodeGeneratorBase
        Select Case name.Trim.ToUpperInvariant
            Case "EAN13" : Return New EAN13Generator
            Case "EAN8" : Return New EAN8Generator
            Case "UPCA" : Return New UPCAGenerator
            Case "CODE39" : Return New Code39Generator
            Case "CODE128" : Return New Code128Generator
            Case "EAN128" : Return New EAN128Generator
        End Select
        Throw New Exception("Unknown barcode symbology: " & name)
    End Function
End Class
