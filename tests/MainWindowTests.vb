Public Class MainWindowTests

    <Fact>
    Public Sub AboutBoxShowsTheProgramsTitleAndVersion()
        Dim shownText As String = Nothing
        Modal.Answer(Sub() Program.Forms.AboutBox1.ShowDialog(), Sub(w) shownText = Modal.TextOf(w))
        Assert.Contains("T3GoldTweak", shownText)
        Assert.Contains("Version " & GetType(T3GTweak).Assembly.GetName().Version.ToString(), shownText)
    End Sub

End Class
