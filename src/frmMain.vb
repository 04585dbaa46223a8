Public Class frmMain

    Private Function App_Path() As String
        App_Path = AppDomain.CurrentDomain.BaseDirectory
    End Function

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.shkWave.Movie = App_Path() & "\clock_64.swf"
        Me.wbrRssFeed.Navigate("http://content.example/feeds/English/rssfeed.htm")
        Me.wbrAlarmClock.Navigate("http://content.example/feeds/English/alarmclockenglish.htm")

        Mumlatz()
    End Sub


    Private Sub Mumlatz()
        Dim sUrl As String = "https://content.example/feeds/English/mumlatz.txt"
        Dim sContent As String
        Dim wcClient As New Net.WebClient
        Dim srReadContent As IO.StreamReader
        ' Any failure below, such as an unreachable server, is skipped silently, so the bottom
        ' pane simply stays empty.
        On Error Resume Next
        srReadContent = New IO.StreamReader(wcClient.OpenRead(sUrl))
        sContent = srReadContent.ReadToEnd()
        srReadContent.Close()
        wcClient.Dispose()
        ' The whole downloaded text is used as the address.
        wbrMumlatz.Navigate(sContent)
    End Sub

End Class
