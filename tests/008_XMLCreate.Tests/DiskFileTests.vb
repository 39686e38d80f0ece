Imports XMLCreate

' What the tests of the "load disk" job share: a temporary folder for the XML that the save dialog
' writes, and AnsweredDialogs typing that path into the save dialog, declining the upload question
' and reading and closing the feedback window of a refused file.
Public MustInherit Class DiskFileTests
    Implements IDisposable

    Protected ReadOnly outDir As String = Path.Combine(Path.GetTempPath(), "xmlcreate-disk-" & Guid.NewGuid().ToString("N"))
    Protected ReadOnly dialogs As New AnsweredDialogs With {.MessageButton = "Cancel"}

    Public Sub New()
        Directory.CreateDirectory(outDir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        dialogs.Dispose()
        Directory.Delete(outDir, True)
    End Sub

    ' file in folder (a test data folder beside the test assembly, or a full path) through
    ' MainCode.LoadDiskDirectly; the root of the XML saved, or Nothing when none was written.
    Protected Function Convert(folder As String, file As String) As XElement
        dialogs.SavePath = Path.Combine(outDir, Path.ChangeExtension(file, ".xml"))
        Call New MainCode().LoadDiskDirectly(Path.Combine(Path.GetDirectoryName(GetType(DiskFileTests).Assembly.Location), folder, file))
        Return If(IO.File.Exists(dialogs.SavePath), XDocument.Load(dialogs.SavePath).Root, Nothing)
    End Function
End Class
