''' <summary>
''' Drives Form1 as the program creates it. Each test runs in a fresh temporary current directory,
''' where the app boxes write and delete their marker files.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ' Each app box's own marker file, in the order of ckbx1 to ckbx31 as Form1.vb names them.
    Private Shared ReadOnly Markers As String() = {
        "appstore.ds", "avideo.ds", "freetime.ds", "books.ds", "audible.ds", "photos.ds", "silk.ds",
        "games.ds", "goodreads.ds", "offers.ds", "email.ds", "calendar.ds", "camera.ds", "docs.ds",
        "contacts.ds", "maps.ds", "calc.ds", "clock.ds", "weather.ds", "help.ds", "mvideo.ds",
        "photoi.ds", "amusic.ds", "shopa.ds", "music.ds", "washington.ds", "youtube.ds", "wps.ds",
        "launcher.ds", "keyboard.ds", "alexa.ds"}

    ''' <summary>
    ''' Captured while the field initialisers run, before the constructor switches directories, so
    ''' Dispose can step back out of the work directory before deleting it.
    ''' </summary>
    Private ReadOnly startDirectory As String = Environment.CurrentDirectory
    ''' <summary>
    ''' A random name gives each test its own empty directory, which the file-count and emptiness
    ''' checks depend on.
    ''' </summary>
    Private ReadOnly workDirectory As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly form As New Form1

    Public Sub New()
        Directory.CreateDirectory(workDirectory)
        ' Markers are written to bare file names, so they land in whatever directory is current.
        Environment.CurrentDirectory = workDirectory
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        Environment.CurrentDirectory = startDirectory
        ' Deleting recursively also removes any markers a failed test left behind.
        Directory.Delete(workDirectory, True)
    End Sub

    Private Function Box(number As Integer) As CheckBox
        ' A name with no matching control gives Nothing, so the caller then fails on a null
        ' reference.
        Return CType(form.Controls("ckbx" & number), CheckBox)
    End Function

    <Fact>
    Public Sub StartOpensTheFormWithTheIconFromItsResources()
        Assert.True(form.Visible)
        Dim icon = CType(New ComponentResourceManager(GetType(Form1)).GetObject("$this.Icon"), Icon)
        Assert.Equal(icon.Size, form.Icon.Size)
        Assert.Equal(34, form.Controls.Count)
    End Sub

    <Fact>
    Public Sub RemoveClosesTheForm()
        CType(form.Controls("btn1"), Button).PerformClick()
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub TickingAnAppBoxWritesItsMarkerAndUntickingDeletesIt()
        Box(1).Checked = True
        Assert.Equal("remove" & vbCrLf, File.ReadAllText("appstore.ds"))
        Box(1).Checked = False
        Assert.Empty(Directory.GetFiles(workDirectory))
    End Sub

    <Fact>
    Public Sub SelectAllMarksEveryAppAndUnselectingClearsThem()
        ' Boxes ticked before select-all must still end with exactly one marker each, which the
        ' count of 32 files (31 markers plus all.ds) confirms.
        Box(2).Checked = True
        Box(13).Checked = True
        Box(32).Checked = True
        Assert.Equal("remove" & vbCrLf, File.ReadAllText("all.ds"))
        For i = 1 To 31
            Assert.True(Box(i).Checked)
            ' Boxes are numbered from 1 but the array from 0, so box 13 maps to Markers(12), which
            ' is "camera.ds".
            Assert.Equal("remove" & vbCrLf, File.ReadAllText(Markers(i - 1)))
        Next
        Assert.Equal(32, Directory.GetFiles(workDirectory).Length)

        Box(32).Checked = False
        For i = 1 To 31
            Assert.False(Box(i).Checked)
        Next
        Assert.Empty(Directory.GetFiles(workDirectory))
    End Sub

    <Fact>
    Public Sub TickReplacesALeftoverMarkerAndUntickWithoutOneRaises()
        ' CreateTextFile opens without appending, so ticking replaces this text.
        File.WriteAllText("music.ds", "left by an earlier run")
        Box(25).Checked = True
        Assert.Equal("remove" & vbCrLf, File.ReadAllText("music.ds"))
        File.Delete("music.ds")
        ' Box 25 maps to Markers(24), "music.ds", which is now gone, so the stub's DeleteFile
        ' raises.
        Assert.ThrowsAny(Of Exception)(Sub() Box(25).Checked = False)
    End Sub
End Class
