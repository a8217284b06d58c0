''' <summary>
''' Checks that Form1 takes its window position and size from the ApplicationPosition6 and
''' ApplicationSize6 settings when shown, and writes them back when closed; both tests change these
''' shared settings.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' In the second row, an off-screen origin of (-50,-20) with a 640x480 size is expected to open
    ''' at (0,0) and 800x600.
    ''' </summary>
    <Theory>
    <InlineData(100, 50, 900, 700, 100, 50, 900, 700)>
    <InlineData(-50, -20, 640, 480, 0, 0, 800, 600)>
    Public Sub StartOpensTheSavedWindowAtLeast800By600OnScreen(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer,
                                                              ByVal expectedX As Integer, ByVal expectedY As Integer, ByVal expectedWidth As Integer, ByVal expectedHeight As Integer)
        ' The settings are written before the form is created and shown.
        Global.YouTwitFace.My.Settings.ApplicationPosition6 = New Point(x, y)
        Global.YouTwitFace.My.Settings.ApplicationSize6 = New Size(width, height)
        Using form As New Form1()
            form.Show()
            Assert.Equal(New Point(expectedX, expectedY), form.Location)
            Assert.Equal(New Size(expectedWidth, expectedHeight), form.Size)
        End Using
    End Sub

    <Fact>
    Public Sub CloseStoresTheWindowInTheSettings()
        Using form As New Form1()
            form.Show()
            form.Location = New Point(120, 70)
            form.Size = New Size(1000, 750)
            form.Close()
        End Using
        ' These asserts run after the form is closed and disposed.
        Assert.Equal(New Point(120, 70), Global.YouTwitFace.My.Settings.ApplicationPosition6)
        Assert.Equal(New Size(1000, 750), Global.YouTwitFace.My.Settings.ApplicationSize6)
    End Sub
End Class
