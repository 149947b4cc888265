Imports System.Globalization
Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test in a fresh folder holding copies of the shipped Ellipsoids.xml and
''' EllipsoidSchema.xsd, since the program reads and writes them in the current directory.
''' </summary>
Public MustInherit Class DataFolder
    Implements IDisposable

    Private ReadOnly previousDirectory As String = Directory.GetCurrentDirectory()
    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        For Each name As String In {"Ellipsoids.xml", "EllipsoidSchema.xsd"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name), Path.Combine(Folder, name))
        Next
        Directory.SetCurrentDirectory(Folder)
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
    End Sub

    ''' <summary>
    ''' A main window as the program starts it, its Load run by Show.
    ''' </summary>
    Protected Function LoadedMainForm() As QUAVITRO.MainForm
        Dim form As New QUAVITRO.MainForm()
        form.Show()
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(previousDirectory)
        Directory.Delete(Folder, True)
    End Sub
End Class
