Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a folder of its own, where the game keeps cubecolor.ini and highscore.dat,
''' and disposes of the windows it opened there.
''' </summary>
Public MustInherit Class GameFolder
    Implements IDisposable

    Private ReadOnly previous As String = Environment.CurrentDirectory
    Protected ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
    Private ReadOnly opened As New List(Of Form)
    ''' <summary>The captions of the message boxes a test has answered, in order.</summary>
    Protected ReadOnly Captions As New List(Of String)

    Protected Sub New()
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In opened
            f.Dispose()
        Next
        Environment.CurrentDirectory = previous
        IO.Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Shows a window without waiting on it, after its Load has run.</summary>
    Protected Function Open(Of T As {Form, New})() As T
        Dim f As New T
        opened.Add(f)
        f.Show()
        Return f
    End Function

    ''' <summary>One of frmMain's private cubes, so that a test can set up a position.</summary>
    Protected Shared Function CubeOf(ByVal f As frmMain, ByVal name As String) As Object
        Return GetType(frmMain).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Types the name into frmNewRecord and registers it.</summary>
    Protected Shared Function EnterName(ByVal name As String) As Action(Of Form)
        Return Sub(d)
                   Dim record As frmNewRecord = CType(d, frmNewRecord)
                   record.txtName.Text = name
                   Later(d, AddressOf record.btnEntry.PerformClick)
               End Sub
    End Function

    ''' <summary>The colours (ToArgb) of one face's labels on frmMain, by row and column.</summary>
    Protected Shared Function Face(ByVal f As frmMain, ByVal side As String, ByVal size As Integer) As Integer(,)
        Dim names() As String = If(size = 3, {"Top", "Center", "Under"}, {"Top", "Under"})
        Dim columns() As String = If(size = 3, {"Left", "Center", "Right"}, {"Left", "Right"})
        Dim colours(size - 1, size - 1) As Integer
        For r As Integer = 0 To size - 1
            For c As Integer = 0 To size - 1
                colours(r, c) = f.Controls("lbl" & names(r) & columns(c) & side & size).BackColor.ToArgb()
            Next
        Next
        Return colours
    End Function

    ''' <summary>Writes highscore.dat: names are padded to 20 bytes, then each takes its time.</summary>
    Protected Shared Sub WriteScores(ByVal names As IEnumerable(Of String), ByVal times As IEnumerable(Of Integer))
        Dim n As Integer = FreeFile()
        FileOpen(n, "highscore.dat", OpenMode.Binary, OpenAccess.Write)
        For Each record In names.Zip(times, Function(name, time) New With {name, time})
            FilePut(n, record.name.PadRight(20))
            FilePut(n, record.time)
        Next
        FileClose(n)
    End Sub

    ''' <summary>The 20 records of highscore.dat as "name time", the name trimmed.</summary>
    Protected Shared Function ReadScores() As List(Of String)
        Dim records As New List(Of String)
        Dim n As Integer = FreeFile()
        FileOpen(n, "highscore.dat", OpenMode.Binary, OpenAccess.Read)
        For i As Integer = 0 To 19
            Dim name As String = Space(20)
            Dim time As Integer
            FileGet(n, name)
            FileGet(n, time)
            records.Add(name.TrimEnd() & " " & time)
        Next
        FileClose(n)
        Return records
    End Function

    ''' <summary>Ten records a block: N0..N9 and E0..E9, with the times given.</summary>
    Protected Shared Sub WriteTable(ByVal normalTimes() As Integer, ByVal easyTimes() As Integer)
        WriteScores(Enumerable.Range(0, 10).Select(Function(i) "N" & i).Concat(Enumerable.Range(0, 10).Select(Function(i) "E" & i)),
                    normalTimes.Concat(easyTimes))
    End Sub

    Protected Shared ReadOnly Tens() As Integer = {10, 20, 30, 40, 50, 60, 70, 80, 90, 100}
    Protected Shared ReadOnly Fives() As Integer = {5, 10, 15, 20, 25, 30, 35, 40, 45, 50}
End Class
