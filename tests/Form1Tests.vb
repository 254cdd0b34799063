' Checks that the shared main window opens visible, with all three key rows filled and GetLabel10
' showing the stored trial count.
Imports Aes_Hacker_Edition

Public Class Form1Tests
    <Fact>
    Public Sub MainWindowStartsWithThreeKeysAndTheTrialCount()
        Dim window As Form1 = TestWindows.Main()
        Assert.True(window.Visible)
        Assert.NotEmpty(window.FirstKeyLabel.Text)
        Assert.NotEmpty(window.SecondKeyLabel.Text)
        Assert.NotEmpty(window.ThirdKeyLabel.Text)
        Assert.Equal(Aes_Hacker_Edition.My.MySettings.Default.trial.ToString(), window.GetLabel10.Text)
    End Sub
End Class
