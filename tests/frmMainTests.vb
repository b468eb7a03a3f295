' The Submit tests run input through isValid and, where it passes, hasBothRandN on the
' same variable, as frmMain.btnSubmit_Click joins them.
Public Class frmMainTests

    <Fact>
    Public Sub StartOpensAndKeepsRunning()
        ' Runs the built assembly as a separate mono process, quoting its path so a path with
        ' spaces stays one argument.
        Dim app As Process = Process.Start("mono", """" & GetType(frmMain).Assembly.Location & """")
        Try
            ' WaitForExit returns False when the process is still running after five seconds, so
            ' the test passes only if the app has not exited by then.
            Assert.False(app.WaitForExit(5000))
        Finally
            ' Stops the app so the test leaves no process running.
            If Not app.HasExited Then app.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub BothLettersGiveTheFirstOneAndTheCounts()
        Dim form As New frmMain()
        Dim sFirstCharacter As String = ""
        Dim iRCount, iNCount As Integer

        ' Counts match letters in either case, with the spaces ignored: one r, and n in "Rain",
        ' "and" and "snow" gives 3.
        Dim sWord As String = "  Rain and snow "
        Assert.True(form.isValid(sWord))
        Assert.True(form.hasBothRandN(sWord, sFirstCharacter, iRCount, iNCount))
        Assert.Equal("R", sFirstCharacter)
        Assert.Equal(1, iRCount)
        Assert.Equal(3, iNCount)

        sWord = "nor"
        Assert.True(form.isValid(sWord))
        Assert.True(form.hasBothRandN(sWord, sFirstCharacter, iRCount, iNCount))
        ' Whichever of the two letters comes first is returned upper-cased, here N.
        Assert.Equal("N", sFirstCharacter)
        Assert.Equal(1, iRCount)
        Assert.Equal(1, iNCount)
    End Sub

    <Fact>
    Public Sub TextLackingALetterIsRefused()
        Dim form As New frmMain()
        Dim sWord As String = "there"
        Assert.True(form.isValid(sWord))
        ' "there" has an r but no n; only the returned Boolean is checked.
        Assert.False(form.hasBothRandN(sWord, "", 0, 0))
    End Sub

    <Fact>
    Public Sub BlankTextIsRefused()
        Assert.False(New frmMain().isValid("   "))
    End Sub

End Class
