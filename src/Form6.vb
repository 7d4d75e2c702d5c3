' Prints the text of the form's text boxes as one centred column through the web browser control's
' print preview. Button1 first writes zero margins, an empty header and footer, and no
' shrink-to-fit to the per-user Internet Explorer page setup key, then builds the HTML, and
' loading that HTML opens the preview. Closing the form writes fixed 0.75 margins, a header, a
' footer and shrink-to-fit back to the same key, then shows Form1.
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.ComponentModel

Public Class Form6

    Private Sub Form6_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        ' CreateSubKey opens the key for writing and creates it first if it does not exist yet.
        Dim regKeyHKCU As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        regKeyHKCU.SetValue("footer", "&u&b&d")
        regKeyHKCU.SetValue("header", "&w&bPage &p of &P")
        regKeyHKCU.SetValue("margin_bottom", "0.75")
        regKeyHKCU.SetValue("margin_top", "0.75")
        regKeyHKCU.SetValue("margin_left", "0.75")
        regKeyHKCU.SetValue("margin_right", "0.75")
        regKeyHKCU.SetValue("Shrink_To_Fit", "yes")
        regKeyHKCU.Close()
        Form1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each ctl As Control In Controls
            If TypeOf ctl Is TextBox Then
                DirectCast(ctl, TextBox).Text = String.Empty
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For Each ctl As Control In Controls
            If TypeOf ctl Is TextBox Then
                ' TextBox1 is also in this loop and simply receives its own text again.
                DirectCast(ctl, TextBox).Text = TextBox1.Text
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim regKeyHKCU As Microsoft.Win32.RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        regKeyHKCU.SetValue("footer", "")
        regKeyHKCU.SetValue("header", "")
        regKeyHKCU.SetValue("margin_bottom", "0")
        regKeyHKCU.SetValue("margin_top", "0")
        regKeyHKCU.SetValue("margin_left", "0")
        regKeyHKCU.SetValue("margin_right", "0")
        regKeyHKCU.SetValue("Shrink_To_Fit", "no")
        regKeyHKCU.Close()

        Dim html As String = "<html><style>html, body {margin:0;padding:0;height:100%;width:100%;}table {font-size:18pt;overflow:hidden;width:50%;text-align:center;vertical-align:middle;}td {height:1.65cm;min-height:1.65cm;max-height:1.65cm;margin:0;padding:0;}</style><body><center><table border='0'>"

        ' Rows follow the order of the form's Controls collection, and only text boxes placed
        ' directly on the form are included, not ones inside panels or other containers.
        For Each ctl As Object In Controls
            ' HtmlEncode stops characters such as < or & in the typed text from being read as
            ' markup.
            If TypeOf ctl Is TextBox Then html += "<tr><td>" & Net.WebUtility.HtmlEncode(DirectCast(ctl, TextBox).Text) & "</td></tr>"
        Next
        html += "</table></center></body></html>"
        WebBrowser1.DocumentText = html
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' This runs after each DocumentText assignment, so every Button1 click opens a new
        ' preview.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
End Class
