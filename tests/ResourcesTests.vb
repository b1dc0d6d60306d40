Imports System.IO
Imports Xunit

Public Class ResourcesTests
    Private Shared Function FileBytes(name As String) As Byte()
        ' Reads the copy placed under a Resources folder beside the test assembly, so those files
        ' must be copied to the test output.
        Return File.ReadAllBytes(Path.Combine(AppContext.BaseDirectory, "Resources", name))
    End Function

    Private Shared Function StreamBytes(stream As Stream) As Byte()
        Using copy As New MemoryStream()
            ' CopyTo reads from the current position to the end, so a freshly opened stream yields
            ' the whole resource.
            stream.CopyTo(copy)
            Return copy.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub EachPropertyReturnsTheBytesOfItsFile()
        ' Sounds come back as streams, while fonts and icons come back as byte arrays, hence the
        ' two comparison forms.
        Assert.Equal(FileBytes("Confirm.wav"), StreamBytes(MOUSE_SIMULATOR.My.Resources.Confirm))
        Assert.Equal(FileBytes("Stopaudio.wav"), StreamBytes(MOUSE_SIMULATOR.My.Resources.Stopaudio))
        Assert.Equal(FileBytes("Tick.wav"), StreamBytes(MOUSE_SIMULATOR.My.Resources.Tick))
        Assert.Equal(FileBytes("Kanit-Icons.ttf"), MOUSE_SIMULATOR.My.Resources.Kanit_Icons)
        Assert.Equal(FileBytes("Kanit-Regular.ttf"), MOUSE_SIMULATOR.My.Resources.Kanit_Regular)
        Assert.Equal(FileBytes("mainicon-01.png"), MOUSE_SIMULATOR.My.Resources.mainicon_01)
        Assert.Equal(FileBytes("mainicon-02.png"), MOUSE_SIMULATOR.My.Resources.mainicon_02)
    End Sub
End Class
