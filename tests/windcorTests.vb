' Drives the real windcor window, each test in a new working folder holding its own wxsmini.txt.
Public Class windcorTests
    Private Function Lines(ByVal wcor As String) As String()
        Return New String() {"3", "a", "b", "c", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", wcor}
    End Function

    Private Function Open(ByVal wcor As String) As windcor
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Directory.SetCurrentDirectory(dir)
        File.WriteAllLines("wxsmini.txt", Lines(wcor))
        Dim f As New windcor
        f.Show()
        Return f
    End Function

    ' Moves the bar as a user does: Value changes, then Scroll is raised.
    Private Sub MoveBar(ByVal f As windcor, ByVal value As Integer)
        Dim bar As HScrollBar = f.Controls("wcsrl")
        bar.Value = value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, New Object() {New ScrollEventArgs(ScrollEventType.EndScroll, value)})
    End Sub

    <Fact>
    Public Sub OpeningShowsTheStoredMultiplier()
        Dim f = Open("145")
        Assert.Equal("1.45", f.Controls("wmlbl").Text)
        Assert.Equal("69%", f.Controls("wdlbl").Text)
        Assert.Equal(29, CType(f.Controls("wcsrl"), HScrollBar).Value)
        f.Close()
    End Sub

    ' One extra digit takes one pass; 5 itself is not taken as scaled up.
    <Theory>
    <InlineData("14.5", "1.45", "69%")>
    <InlineData("5", "5.00", "20%")>
    Public Sub OpeningScalesOnlyValuesAboveFive(ByVal stored As String, ByVal shown As String, ByVal percent As String)
        Dim f = Open(stored)
        Assert.Equal(shown, f.Controls("wmlbl").Text)
        Assert.Equal(percent, f.Controls("wdlbl").Text)
        f.Close()
    End Sub

    ' A line that is not a number fails the load, but must leave the file free for the save.
    <Fact>
    Public Sub OpeningABadLineLeavesTheFileFree()
        Open("abc")
        File.Open("wxsmini.txt", FileMode.Create).Close()
    End Sub

    <Fact>
    Public Sub ScrollingMovesTheMultiplierInSteps()
        Dim f = Open("1.45")
        MoveBar(f, 31)
        Assert.Equal("1.55", f.Controls("wmlbl").Text)
        Assert.Equal("65%", f.Controls("wdlbl").Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub OkWritesEveryLineBackAndCloses()
        Dim f = Open("1.45")
        MoveBar(f, 31)
        CType(f.Controls("Button1"), Button).PerformClick()
        Assert.Equal(Lines("1.55"), File.ReadAllLines("wxsmini.txt"))
        Assert.True(f.IsDisposed)
    End Sub
End Class
