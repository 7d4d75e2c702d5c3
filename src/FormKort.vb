''' <summary>
''' Lays out the text of eight text boxes as a page of cards in two rows of four and opens a print
''' preview of it in an embedded browser. The print button escapes each box's text, builds the page
''' and clears the browser's page-setup header, footer and margins in the current user's registry.
''' It then loads the page and turns each box back to what the user typed. Loading the page raises
''' DocumentCompleted, which opens the preview, so the preview always follows the document being
''' set. Closing the form writes page-setup values back to the same key and shows Form1.
''' </summary>
Public Class FormKort

    ''' <summary>
    ''' Runs on every close, including the one started by Button2. It writes 0.75 margins, a header,
    ''' a footer and shrink-to-fit on into the key that the print button empties, so the zero
    ''' margins and blank header and footer set for card printing do not stay there after the form
    ''' closes.
    ''' </summary>
    Private Sub FormKort_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles MyBase.FormClosing
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        regKey.SetValue("footer", "&u&b&d")
        regKey.SetValue("header", "&w&bPage &p of &P")
        regKey.SetValue("margin_bottom", "0.75")
        regKey.SetValue("margin_top", "0.75")
        regKey.SetValue("margin_left", "0.75")
        regKey.SetValue("margin_right", "0.75")
        regKey.SetValue("Shrink_To_Fit", "yes")
        regKey.Close()
        Form1.Show()
    End Sub

    Private Sub Button1_Click_1(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The reminder to switch to landscape is shown on every click, before any text is changed
        ' or the page is built. The page's print CSS also asks for landscape.
        MessageBox.Show("Kom ihåg att ändra orienteringen till liggande innan du skriver ut A7 skrivkort!")

        ' The < and > characters are escaped before line feeds become "<br />"; the other order
        ' would escape the inserted tags too. Example: "a<b" followed by a line feed becomes
        ' "a&lt;b<br />".
        TextBox1.Text = TextBox1.Text.Replace("<", "&lt;")
        TextBox2.Text = TextBox2.Text.Replace("<", "&lt;")
        TextBox3.Text = TextBox3.Text.Replace("<", "&lt;")
        TextBox4.Text = TextBox4.Text.Replace("<", "&lt;")
        TextBox5.Text = TextBox5.Text.Replace("<", "&lt;")
        TextBox6.Text = TextBox6.Text.Replace("<", "&lt;")
        TextBox7.Text = TextBox7.Text.Replace("<", "&lt;")
        TextBox8.Text = TextBox8.Text.Replace("<", "&lt;")
        TextBox1.Text = TextBox1.Text.Replace(">", "&gt;")
        TextBox2.Text = TextBox2.Text.Replace(">", "&gt;")
        TextBox3.Text = TextBox3.Text.Replace(">", "&gt;")
        TextBox4.Text = TextBox4.Text.Replace(">", "&gt;")
        TextBox5.Text = TextBox5.Text.Replace(">", "&gt;")
        TextBox6.Text = TextBox6.Text.Replace(">", "&gt;")
        TextBox7.Text = TextBox7.Text.Replace(">", "&gt;")
        TextBox8.Text = TextBox8.Text.Replace(">", "&gt;")
        ' Multiline text boxes end lines with CR LF, so only the LF becomes a tag. For example,
        ' "a", CR, LF, "b" becomes "a", CR, "<br />b".
        TextBox1.Text = TextBox1.Text.Replace(vbLf, "<br />")
        TextBox2.Text = TextBox2.Text.Replace(vbLf, "<br />")
        TextBox3.Text = TextBox3.Text.Replace(vbLf, "<br />")
        TextBox4.Text = TextBox4.Text.Replace(vbLf, "<br />")
        TextBox5.Text = TextBox5.Text.Replace(vbLf, "<br />")
        TextBox6.Text = TextBox6.Text.Replace(vbLf, "<br />")
        TextBox7.Text = TextBox7.Text.Replace(vbLf, "<br />")
        TextBox8.Text = TextBox8.Text.Replace(vbLf, "<br />")

        ' Boxes 1 to 4 fill the first row and boxes 5 to 8 the second, one box per cell. Each
        ' box's text sits in a div whose pre-wrap and hidden overflow keep long text inside its
        ' quarter of the page.
        Dim html As String = "<html><style>@media print{@page {size: landscape}} body, html {width:100%;height:100%;margin:0;padding:0;} table {table-layout: fixed; writing-mode: tb-rl; overflow:hidden;} tr { display:table; max-width:50%; width:50%; max-height:50%; height:50%; word-wrap:break-word; overflow:hidden;} td { display:table-cell; text-align:center; padding:0.5cm; max-width:25%; width:25%; max-height:50%; height:50%; word-wrap:break-word; overflow:hidden; vertical-align: middle; } .block {display:block;overflow:hidden;width:100%;word-wrap:break-word;white-space:pre-wrap;vertical-align: middle;}</style><body><table width='100%' height='100%' border='0'><tr><td>" & vbTab & "<div class='block'>" & TextBox1.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox2.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox3.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox4.Text & "</div></td></tr><tr><td>" & vbTab & "<div class='block'>" & TextBox5.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox6.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox7.Text & "</div></td><td>" & vbTab & "<div class='block'>" & TextBox8.Text & "</div></td></td></tr></table></body></html>"
        Dim regKey As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key if it already exists. These values are written before
        ' DocumentText is assigned, so they are in place when DocumentCompleted opens the preview.
        regKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        regKey.SetValue("footer", "")
        regKey.SetValue("header", "")
        regKey.SetValue("margin_bottom", "0")
        regKey.SetValue("margin_top", "0")
        regKey.SetValue("margin_left", "0")
        regKey.SetValue("margin_right", "0")
        regKey.SetValue("Shrink_To_Fit", "no")
        regKey.Close()

        ' Assigning DocumentText loads the page asynchronously, so the preview is opened from
        ' DocumentCompleted rather than here.
        WebBrowser1.DocumentText = html

        ' The html string already holds the escaped copy, so the boxes are turned back for the
        ' user. For example, "a&lt;b<br />" becomes "a<b" followed by a line feed.
        TextBox1.Text = TextBox1.Text.Replace("&lt;", "<")
        TextBox2.Text = TextBox2.Text.Replace("&lt;", "<")
        TextBox3.Text = TextBox3.Text.Replace("&lt;", "<")
        TextBox4.Text = TextBox4.Text.Replace("&lt;", "<")
        TextBox5.Text = TextBox5.Text.Replace("&lt;", "<")
        TextBox6.Text = TextBox6.Text.Replace("&lt;", "<")
        TextBox7.Text = TextBox7.Text.Replace("&lt;", "<")
        TextBox8.Text = TextBox8.Text.Replace("&lt;", "<")
        TextBox1.Text = TextBox1.Text.Replace("&gt;", ">")
        TextBox2.Text = TextBox2.Text.Replace("&gt;", ">")
        TextBox3.Text = TextBox3.Text.Replace("&gt;", ">")
        TextBox4.Text = TextBox4.Text.Replace("&gt;", ">")
        TextBox5.Text = TextBox5.Text.Replace("&gt;", ">")
        TextBox6.Text = TextBox6.Text.Replace("&gt;", ">")
        TextBox7.Text = TextBox7.Text.Replace("&gt;", ">")
        TextBox8.Text = TextBox8.Text.Replace("&gt;", ">")
        TextBox1.Text = TextBox1.Text.Replace("<br />", vbLf)
        TextBox2.Text = TextBox2.Text.Replace("<br />", vbLf)
        TextBox3.Text = TextBox3.Text.Replace("<br />", vbLf)
        TextBox4.Text = TextBox4.Text.Replace("<br />", vbLf)
        TextBox5.Text = TextBox5.Text.Replace("<br />", vbLf)
        TextBox6.Text = TextBox6.Text.Replace("<br />", vbLf)
        TextBox7.Text = TextBox7.Text.Replace("<br />", vbLf)
        TextBox8.Text = TextBox8.Text.Replace("<br />", vbLf)

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Fires each time a page set by the print button finishes loading, so each click opens one
        ' preview.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub FormKort_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Close raises FormClosing first, which writes the page-setup values back and also shows
        ' Form1.
        Me.Close()
        Form1.Show()
    End Sub

End Class
