' Prints a sheet of labels from the form's text boxes. The print button first writes zero margins,
' an empty header and footer and no shrink-to-fit to the current user's page-setup registry key.
' It then builds an HTML table with two text boxes per row and hands it to the WebBrowser control,
' whose DocumentCompleted handler opens the print preview. Because the preview reads those
' settings, they must be written before the document is assigned. Closing the form writes 0.75
' margins, a header, a footer and shrink-to-fit back to the same key, then shows Form1.
Imports System.ComponentModel
Imports Microsoft.Win32

Public Class FormEtikett

    Private Sub FormEtikett_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing
        'Get the RegistryKey for writing - CreateSubKey makes it where it is missing
        Dim RegKey As RegistryKey
        RegKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")

        RegKey.SetValue("footer", "&u&b&d")
        RegKey.SetValue("header", "&w&bPage &p of &P")
        RegKey.SetValue("margin_bottom", "0.75")
        RegKey.SetValue("margin_top", "0.75")
        RegKey.SetValue("margin_left", "0.75")
        RegKey.SetValue("margin_right", "0.75")
        RegKey.SetValue("Shrink_To_Fit", "yes")
        RegKey.Close()
        Form1.Show()

    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Töm alla rutor
        For Each c As System.Windows.Forms.Control In Me.Controls
            ' Only direct children of the form are visited, so text boxes inside panels or group
            ' boxes are left untouched.
            If TypeOf c Is TextBox Then
                DirectCast(c, TextBox).Text = String.Empty
            End If
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Autofyll
        For Each c As System.Windows.Forms.Control In Me.Controls
            If TypeOf c Is TextBox Then
                ' TextBox1 is also in this loop and simply gets its own text back.
                DirectCast(c, TextBox).Text = TextBox1.Text
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Skriv ut
        Dim RegKey As RegistryKey
        RegKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")

        RegKey.SetValue("footer", "")
        RegKey.SetValue("header", "")
        RegKey.SetValue("margin_bottom", "0")
        RegKey.SetValue("margin_top", "0")
        RegKey.SetValue("margin_left", "0")
        RegKey.SetValue("margin_right", "0")
        RegKey.SetValue("Shrink_To_Fit", "no")
        RegKey.Close()

        ' Alternates between 0 and 1 so the text boxes pair up into rows: the first of each pair
        ' opens a row and the second closes it. For example, boxes A, B, C, D give the rows A|B
        ' and C|D.
        Dim iCount As Integer = 0 ' change this Integer so it best fit your needs (Integer,Long)


        Dim sTexts As String = "<html><style>html, body {margin:0;padding:0;height:100%;width:100%;}table {font-size:18pt;overflow:hidden;width:19cm;text-align:center;vertical-align:middle;margin-left:19mm;}td {height:1.65cm;min-height:1.65cm;max-height:1.65cm;margin:0;padding:0cm 0.5cm 0cm 0.5cm;}</style><body><table border='0'>"
        For Each c As Object In Me.Controls
            If TypeOf c Is TextBox Then
                If iCount = 0 Then
                    ' HtmlEncode stops characters such as < or & in a label from breaking the
                    ' table markup.
                    sTexts = sTexts & "<tr><td>" & Net.WebUtility.HtmlEncode(DirectCast(c, TextBox).Text) & "</td>"
                    iCount = 1
                Else
                    sTexts = sTexts & "<td>" & Net.WebUtility.HtmlEncode(DirectCast(c, TextBox).Text) & "</td></tr>"
                    iCount = 0
                End If
            End If
        Next

        sTexts = sTexts & "</table></body></html>"

        ' Loading is asynchronous, so the preview is opened from DocumentCompleted rather than
        ' here.
        WebBrowser1.DocumentText = sTexts

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Runs once the generated page has finished loading, so the preview shows the complete
        ' table.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub FormEtikett_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

End Class
