' Stand-in for Help.exe, the help program that the forms start with a topic switch such as /main,
' /start, /customize, /settings, /properties, /memory or /about. It holds no help text: it opens a
' window that names the topic it was started for.
Module Help

    Sub Main(ByVal args As String())
        Dim topic As String = "main"
        If args.Length > 0 Then topic = args(0).TrimStart("/"c)
        Dim page As New Form
        page.Text = "Help : " & topic
        page.Width = 360
        page.Height = 120
        Dim ltopic As New Label
        ltopic.Name = "ltopic"
        ltopic.Text = "Help topic: " & topic
        ltopic.Dock = DockStyle.Fill
        ltopic.TextAlign = Drawing.ContentAlignment.MiddleCenter
        page.Controls.Add(ltopic)
        Application.Run(page)
    End Sub

End Module
