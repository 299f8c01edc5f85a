''' <summary>
''' Form2 works as a remote control for the four browser controls on Form1's default instance, with
''' three buttons for each browser: back, forward, and a fixed search page. Back and forward act
''' only when that browser reports history in that direction. On closing, it copies each browser's
''' current address into the setting with the same number, saves the settings, then ends the whole
''' application.
''' </summary>
Public Class Form2
    Private Sub W1戻る_Click(sender As Object, e As EventArgs) Handles W1戻る.Click
        ' Checking CanGoBack first makes a click with no back history do nothing instead of
        ' attempting navigation.
        If (Form1.WebBrowser1.CanGoBack) Then
            Form1.WebBrowser1.GoBack()
        End If
    End Sub

    Private Sub W1G_Click(sender As Object, e As EventArgs) Handles W1G.Click
        ' Assigning Url starts a new navigation to the same fixed page that every G button uses.
        Form1.WebBrowser1.Url = New Uri("https://www.google.co.jp/")
    End Sub
    Private Sub W1進む_Click(sender As Object, e As EventArgs) Handles W1進む.Click
        ' Like the back button, this is guarded so a click with no forward history is ignored.
        If (Form1.WebBrowser1.CanGoForward) Then
            Form1.WebBrowser1.GoForward()
        End If
    End Sub

    Private Sub W2戻る_Click(sender As Object, e As EventArgs) Handles W2戻る.Click
        If (Form1.WebBrowser2.CanGoBack) Then
            Form1.WebBrowser2.GoBack()
        End If
    End Sub

    Private Sub W2G_Click(sender As Object, e As EventArgs) Handles W2G.Click
        Form1.WebBrowser2.Url = New Uri("https://www.google.co.jp/")
    End Sub
    Private Sub W2進む_Click(sender As Object, e As EventArgs) Handles W2進む.Click
        If (Form1.WebBrowser2.CanGoForward) Then
            Form1.WebBrowser2.GoForward()
        End If
    End Sub

    Private Sub W3戻る_Click(sender As Object, e As EventArgs) Handles W3戻る.Click
        If (Form1.WebBrowser3.CanGoBack) Then
            Form1.WebBrowser3.GoBack()
        End If
    End Sub

    Private Sub W3G_Click(sender As Object, e As EventArgs) Handles W3G.Click
        Form1.WebBrowser3.Url = New Uri("https://www.google.co.jp/")
    End Sub
    Private Sub W3進む_Click(sender As Object, e As EventArgs) Handles W3進む.Click
        If (Form1.WebBrowser3.CanGoForward) Then
            Form1.WebBrowser3.GoForward()
        End If
    End Sub

    Private Sub W4戻る_Click(sender As Object, e As EventArgs) Handles W4戻る.Click
        If (Form1.WebBrowser4.CanGoBack) Then
            Form1.WebBrowser4.GoBack()
        End If
    End Sub

    Private Sub W4G_Click(sender As Object, e As EventArgs) Handles W4G.Click
        Form1.WebBrowser4.Url = New Uri("https://www.google.co.jp/")
    End Sub
    Private Sub W4進む_Click(sender As Object, e As EventArgs) Handles W4進む.Click
        If (Form1.WebBrowser4.CanGoForward) Then
            Form1.WebBrowser4.GoForward()
        End If
    End Sub

    Private Sub Form2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Url.ToString() stores the full address text so it can be read back from settings later.
        My.Settings.url1 = Form1.WebBrowser1.Url.ToString()
        My.Settings.url2 = Form1.WebBrowser2.Url.ToString()
        My.Settings.url3 = Form1.WebBrowser3.Url.ToString()
        My.Settings.url4 = Form1.WebBrowser4.Url.ToString()
        ' Save must run before End, because End stops the process at once and unsaved setting
        ' changes would be lost.
        My.Settings.Save()

        End

    End Sub
End Class
