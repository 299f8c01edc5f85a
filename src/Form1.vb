''' <summary>
''' Fills the primary screen with four WebBrowser panes in a two-by-two grid and reopens each pane
''' at the address saved in user settings. On close, each pane's current address is written back, so
''' the next Load restores the same pages. Any request to open a new window is cancelled, and the
''' link is opened in the same pane instead. Load also shows Form2.
''' </summary>
Public Class Form1

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.url1 = WebBrowser1.Url.ToString
        My.Settings.url2 = WebBrowser2.Url.ToString
        My.Settings.url3 = WebBrowser3.Url.ToString
        My.Settings.url4 = WebBrowser4.Url.ToString
        ' Save writes the four values to disk, so Form1_Load can read them on the next run.
        My.Settings.Save()
	End Sub


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim H As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height
        Dim W As Integer = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
        Me.Size = New Point(W, H)
        ' For a 1920x1080 screen, WW = 1914 / 2 = 957 and HH = 1052 / 2 = 526. The / operator
        ' gives a Double, which rounds on assignment, so an odd result such as 957.5 becomes 958.
        Dim WW As Integer = (W - 6) / 2
        Dim HH As Integer = (H - 28) / 2
        WebBrowser1.Size = New Point(WW, HH) 'ブラウザのサイズ
        WebBrowser2.Size = New Point(WW, HH) 'ブラウザのサイズ
        WebBrowser3.Size = New Point(WW, HH) 'ブラウザのサイズ
        WebBrowser4.Size = New Point(WW, HH) 'ブラウザのサイズ
        ' Each pane starts one pixel past its neighbour's edge.
        WebBrowser2.Location = New Point(WW + 1, 0) '位置調整
        WebBrowser3.Location = New Point(0, HH + 1) '位置調整
        WebBrowser4.Location = New Point(WW + 1, HH + 1) '位置調整
        ' New Uri throws if a saved setting is not an absolute URI.
        WebBrowser1.Url = New Uri(My.Settings.url1)
        WebBrowser2.Url = New Uri(My.Settings.url2)
        WebBrowser3.Url = New Uri(My.Settings.url3)
        WebBrowser4.Url = New Uri(My.Settings.url4)
        WebBrowser1.ScriptErrorsSuppressed = True
        WebBrowser2.ScriptErrorsSuppressed = True
        WebBrowser3.ScriptErrorsSuppressed = True
        WebBrowser4.ScriptErrorsSuppressed = True

        Form2.Show()
    End Sub

    Private Sub WebBrowser1_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser1.NewWindow
        ' Reads the href of the element that has focus and navigates this pane to it. If that
        ' element has no href, the pane stays where it is.
        e.Cancel = True
        Dim href As String = sender.Document.ActiveElement.GetAttribute("href")
        If href <> "" Then
            WebBrowser1.Url = New System.Uri(href)
        End If
    End Sub

    Private Sub WebBrowser2_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser2.NewWindow
        e.Cancel = True
        Dim href As String = sender.Document.ActiveElement.GetAttribute("href")
        If href <> "" Then
            WebBrowser2.Url = New System.Uri(href)
        End If
    End Sub

    Private Sub WebBrowser3_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser3.NewWindow
        e.Cancel = True
        Dim href As String = sender.Document.ActiveElement.GetAttribute("href")
        If href <> "" Then
            WebBrowser3.Url = New System.Uri(href)
        End If
    End Sub

    Private Sub WebBrowser4_NewWindow(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles WebBrowser4.NewWindow
        e.Cancel = True
        ' Same handling as WebBrowser1_NewWindow, for the fourth pane.
        Dim href As String = sender.Document.ActiveElement.GetAttribute("href")
        If href <> "" Then
            WebBrowser4.Url = New System.Uri(href)
        End If
    End Sub

End Class
