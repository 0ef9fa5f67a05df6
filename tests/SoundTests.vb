''' <summary>
''' Runs against the winmm stand-in in stubs/winmm, which answers True only for wave data.
''' </summary>
Public Class SoundTests

    <Fact>
    Public Sub PlayFile_TrueForAWaveFileFalseForAMissingOne()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(path, "RIFF" & New String(ChrW(0), 4) & "WAVE")
        Try
            Assert.True(Sound.PlayFile(path))
            Assert.False(Sound.PlayFile(path & ".missing", True))
        Finally
            IO.File.Delete(path)
        End Try
    End Sub

    <Fact>
    Public Sub PlayResource_TrueForAWaveResourceFalseForAnUnknownName()
        Assert.True(Sound.PlayResource("click"))
        Assert.True(Sound.PlayResource("LiveStartLOW", True))
        Assert.False(Sound.PlayResource("no_such_sound"))
    End Sub

End Class
