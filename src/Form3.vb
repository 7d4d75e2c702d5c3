' Builds a printable three-by-three grid of cards from nine heading and body pairs of text boxes,
' and shows it in a print preview through an embedded WebBrowser. Button1_Click escapes the
' entered text for HTML and writes zero margins and a blank header and footer into the current
' user's Internet Explorer PageSetup registry key. It then hands the generated page to WebBrowser1
' and undoes the escaping so the boxes again show what was typed. When the page finishes loading,
' WebBrowser1_DocumentCompleted opens the preview dialog. Closing the form, directly or through
' Button2, writes fixed page-setup values back into the same key and shows Form1 again.
Imports Microsoft.Win32

''' <summary>
''' Eighteen controls hold the card text. TextBox1 to TextBox9 are headings and RichTextBox1 to
''' RichTextBox9 are the matching bodies, paired by their number.
''' </summary>
Public Class Form3

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Runs on every close of this form, including the one Button2 starts. It writes fixed strings,
    ''' not values saved before Button1_Click changed them. Shrink_To_Fit, which Button1_Click sets
    ''' to no, is not written here, so it stays no after the form closes.
    ''' </summary>
    Private Sub onClose() Handles MyBase.FormClosed
        'reset page setup to default

        Dim pageSetup As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        ' CreateSubKey makes the PageSetup key where it is missing.
        pageSetup.SetValue("footer", "&u&b&d")
        pageSetup.SetValue("header", "&w&bPage &p of &P")
        pageSetup.SetValue("margin_bottom", "0.75")
        pageSetup.SetValue("margin_top", "0.75")
        pageSetup.SetValue("margin_left", "0.75")
        pageSetup.SetValue("margin_right", "0.75")
        pageSetup.Close()

        ' Form1 is the default instance, so this shows the same Form1 object that the rest of the
        ' application uses.
        Form1.Show()

    End Sub
    ''' <summary>
    ''' Works in three passes over the same eighteen controls: escape, then build and load the page,
    ''' then unescape. Angle brackets must be escaped before line feeds become &lt;br /&gt; tags, or
    ''' the inserted tags would be escaped too and print as text. Example: a body of a&lt;b, a line
    ''' feed, then c becomes a&amp;lt;b&lt;br /&gt;c in the page.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Text = TextBox1.Text.Replace("<", "&lt;")
        TextBox2.Text = TextBox2.Text.Replace("<", "&lt;")
        TextBox3.Text = TextBox3.Text.Replace("<", "&lt;")
        TextBox4.Text = TextBox4.Text.Replace("<", "&lt;")
        TextBox5.Text = TextBox5.Text.Replace("<", "&lt;")
        TextBox6.Text = TextBox6.Text.Replace("<", "&lt;")
        TextBox7.Text = TextBox7.Text.Replace("<", "&lt;")
        TextBox8.Text = TextBox8.Text.Replace("<", "&lt;")
        TextBox9.Text = TextBox9.Text.Replace("<", "&lt;")
        ' The RichTextBox bodies get the same escaping, so markup typed in a body shows as plain
        ' characters inside its card.
        RichTextBox1.Text = RichTextBox1.Text.Replace("<", "&lt;")
        RichTextBox2.Text = RichTextBox2.Text.Replace("<", "&lt;")
        RichTextBox3.Text = RichTextBox3.Text.Replace("<", "&lt;")
        RichTextBox4.Text = RichTextBox4.Text.Replace("<", "&lt;")
        RichTextBox5.Text = RichTextBox5.Text.Replace("<", "&lt;")
        RichTextBox6.Text = RichTextBox6.Text.Replace("<", "&lt;")
        RichTextBox7.Text = RichTextBox7.Text.Replace("<", "&lt;")
        RichTextBox8.Text = RichTextBox8.Text.Replace("<", "&lt;")
        RichTextBox9.Text = RichTextBox9.Text.Replace("<", "&lt;")

        ' A second pass for the closing bracket. A typed tag such as <b> ends up as &lt;b&gt; and
        ' prints literally instead of formatting the card.
        TextBox1.Text = TextBox1.Text.Replace(">", "&gt;")
        TextBox2.Text = TextBox2.Text.Replace(">", "&gt;")
        TextBox3.Text = TextBox3.Text.Replace(">", "&gt;")
        TextBox4.Text = TextBox4.Text.Replace(">", "&gt;")
        TextBox5.Text = TextBox5.Text.Replace(">", "&gt;")
        TextBox6.Text = TextBox6.Text.Replace(">", "&gt;")
        TextBox7.Text = TextBox7.Text.Replace(">", "&gt;")
        TextBox8.Text = TextBox8.Text.Replace(">", "&gt;")
        TextBox9.Text = TextBox9.Text.Replace(">", "&gt;")
        RichTextBox1.Text = RichTextBox1.Text.Replace(">", "&gt;")
        RichTextBox2.Text = RichTextBox2.Text.Replace(">", "&gt;")
        RichTextBox3.Text = RichTextBox3.Text.Replace(">", "&gt;")
        RichTextBox4.Text = RichTextBox4.Text.Replace(">", "&gt;")
        RichTextBox5.Text = RichTextBox5.Text.Replace(">", "&gt;")
        RichTextBox6.Text = RichTextBox6.Text.Replace(">", "&gt;")
        RichTextBox7.Text = RichTextBox7.Text.Replace(">", "&gt;")
        RichTextBox8.Text = RichTextBox8.Text.Replace(">", "&gt;")
        RichTextBox9.Text = RichTextBox9.Text.Replace(">", "&gt;")

        ' Only LF is replaced. Where a line break is CR followed by LF, the CR stays in front of
        ' the tag. The restore pass later turns the tag back into LF after that CR, which gives
        ' back the original pair.
        TextBox1.Text = TextBox1.Text.Replace(vbLf, "<br />")
        TextBox2.Text = TextBox2.Text.Replace(vbLf, "<br />")
        TextBox3.Text = TextBox3.Text.Replace(vbLf, "<br />")
        TextBox4.Text = TextBox4.Text.Replace(vbLf, "<br />")
        TextBox5.Text = TextBox5.Text.Replace(vbLf, "<br />")
        TextBox6.Text = TextBox6.Text.Replace(vbLf, "<br />")
        TextBox7.Text = TextBox7.Text.Replace(vbLf, "<br />")
        TextBox8.Text = TextBox8.Text.Replace(vbLf, "<br />")
        TextBox9.Text = TextBox9.Text.Replace(vbLf, "<br />")
        RichTextBox1.Text = RichTextBox1.Text.Replace(vbLf, "<br />")
        RichTextBox2.Text = RichTextBox2.Text.Replace(vbLf, "<br />")
        RichTextBox3.Text = RichTextBox3.Text.Replace(vbLf, "<br />")
        RichTextBox4.Text = RichTextBox4.Text.Replace(vbLf, "<br />")
        RichTextBox5.Text = RichTextBox5.Text.Replace(vbLf, "<br />")
        RichTextBox6.Text = RichTextBox6.Text.Replace(vbLf, "<br />")
        RichTextBox7.Text = RichTextBox7.Text.Replace(vbLf, "<br />")
        RichTextBox8.Text = RichTextBox8.Text.Replace(vbLf, "<br />")
        RichTextBox9.Text = RichTextBox9.Text.Replace(vbLf, "<br />")

        'clear header and footer to remove title bar in printing

        Dim pageSetup As RegistryKey = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
        ' CreateSubKey makes the PageSetup key where it is missing.
        ' Registry values are written as strings, matching how onClose writes them back.
        pageSetup.SetValue("footer", "")
        pageSetup.SetValue("header", "")
        pageSetup.SetValue("margin_bottom", "0")
        pageSetup.SetValue("margin_top", "0")
        pageSetup.SetValue("margin_left", "0")
        pageSetup.SetValue("margin_right", "0")
        ' Shrink_To_Fit is written only here, and onClose never resets it.
        pageSetup.SetValue("Shrink_To_Fit", "no")
        pageSetup.Close()


        ' The markup built below is assigned straight to WebBrowser1, so it must be complete HTML
        ' with the escaped text already in it.
        Dim table As String 'the table that will contain the cards
        ' The styles sit inside @media print, screen, so the preview and the screen use the same
        ' rules. The table fills 85% of the page height below a 2.3cm top margin, and each row and
        ' cell is sized to 33%. The cell classes pad the outer edge more than the inner one:
        ' topleft has 2.2cm on its left, topright has 2.1cm on its right, and the center column
        ' has 1.3cm left and 1.2cm right. Within each row the boxes are placed in reverse, so the
        ' rows read 3,2,1 then 6,5,4 then 9,8,7 from left to right. Each heading goes in an h1 and
        ' its body follows it, inserted as raw text.
        table = ("<html><style>@media print, screen{" & _
                    "" & _
                    "	@page {" & _
                    "		size: portrait;" & _
                    "	}" & _
                    "		 body, html {" & _
                    "		width:100%;" & _
                    "		height:100%;" & _
                    "		margin:0;" & _
                    "		padding:0;" & _
                    "	}" & _
                    "	 table {" & _
                    "		table-layout: fixed;" & _
                    "		 writing-mode: tb-rl;" & _
                    "		 overflow:hidden;" & _
                    "		 margin-top:2.3cm;" & _
                    "	}" & _
                    "	 tr {" & _
                    "		 display:table;" & _
                    "		 max-width:33%;" & _
                    "		 width:33%;" & _
                    "		 max-height:33%;" & _
                    "		 height:33%;" & _
                    "		 word-wrap:break-word;" & _
                    "		 overflow:hidden;" & _
                    "	}" & _
                    "	 td {" & _
                    "		 display:table-cell;" & _
                    "		 text-align:center;" & _
                    "		 max-width:33%;" & _
                    "		 width:33%;" & _
                    "		 max-height:33%;" & _
                    "		 height:33%;" & _
                    "		 		 word-wrap:break-word;" & _
                    "		 overflow:hidden;" & _
                    "		 vertical-align:middle;" & _
                    "	 }" & _
                    "	 .topleft{" & _
                    "		 padding:0.1cm 0.1cm 0.2cm 2.2cm;" & _
                    "	 }" & _
                    "	 	 .topcenter{" & _
                    "		padding:0.1cm 1.2cm 0.2cm 1.3cm;" & _
                    "	 }" & _
                    "	 	 .topright{" & _
                    "		padding:0.1cm 2.1cm 0.2cm 0.2cm;" & _
                    "	 }" & _
                    "	 	 .centerleft{" & _
                    "		padding:0cm 0.1cm 0.2cm 2.2cm;" & _
                    "	 }" & _
                    "	 	 .center{" & _
                    "		padding:0cm 1.2cm 0.2cm 1.3cm;" & _
                    "	 }" & _
                    "	 	 .centerright{" & _
                    "		padding:0cm 2.1cm 0.2cm 0.2cm;" & _
                    "	 }" & _
                    "	 	 .bottomleft{" & _
                    "		padding:0cm 0.1cm 0.1cm 2.2cm;" & _
                    "	 }" & _
                    "	 	 .bottomcenter{" & _
                    "		padding:0cm 1.2cm 0.1cm 1.3cm;" & _
                    "	 }" & _
                    "	 .bottomright{" & _
                    "		 padding:0cm 2.1cm 0.1cm 0.2cm;" & _
                    "	 }" & _
                    "	 	 .block { " & _
                    "		display:block;" & _
                    "		overflow:hidden;" & _
                    "		width:100%;" & _
                    "		word-wrap:break-word;" & _
                    "		white-space:pre-wrap;" & _
                    "		vertical-align: middle;" & _
                    "		height:100%;" & _
                    "		max-height:50%;" & _
                    "		font-size:9pt;" & _
                    "	}" & _
                    "	#top{" & _
                    "		min-height:0 cm;" & _
                    "		height:0 cm;" & _
                    "		width:100%;" & _
                    "		background-color:black;" & _
                    "		" & _
                    "	}" & _
                    "	h1{" & _
                    "		vertical-align:top;" & _
                    "		font-size:12pt;" & _
                    "		padding-bottom:0.3cm;" & _
                    "		padding-top:0.3cm;" & _
                    "	}}</style><body>" & _
                    "	<table width='100%' height='85%' border='0'>" & _
                    "        <tr>" & _
                    "            <td class='topleft'>" & _
                    "                <div class='block'><h1> " & TextBox3.Text & " </h1> " & RichTextBox3.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='topcenter'>" & _
                    "                <div class='block'><h1> " & TextBox2.Text & " </h1> " & RichTextBox2.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='topright'>" & _
                    "                <div class='block'><h1> " & TextBox1.Text & " </h1> " & RichTextBox1.Text & "</div>" & _
                    "            </td>" & _
                    "        </tr>" & _
                    "                <tr>" & _
                    "            <td class='centerleft'>" & _
                    "                <div class='block'><h1> " & TextBox6.Text & " </h1> " & RichTextBox6.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='center'>" & _
                    "                <div class='block'><h1> " & TextBox5.Text & " </h1> " & RichTextBox5.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='centerright'>" & _
                    "                <div class='block'><h1> " & TextBox4.Text & " </h1> " & RichTextBox4.Text & "</div>" & _
                    "            </td>" & _
                    "        </tr>" & _
                    "                        <tr>" & _
                    "            <td class='bottomleft'>" & _
                    "                <div class='block'><h1> " & TextBox9.Text & " </h1>" & RichTextBox9.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='bottomcenter'>" & _
                    "                <div class='block'><h1> " & TextBox8.Text & " </h1>" & RichTextBox8.Text & "</div>" & _
                    "            </td>" & _
                    "                        <td class='bottomright'>" & _
                    "                <div class='block'><h1> " & TextBox7.Text & " </h1> " & RichTextBox7.Text & "</div>" & _
                    "            </td>" & _
                    "        </tr>" & _
                    "	</table></body></html>")

        ' Loading finishes later, so this line returns before the page is ready. The restore
        ' passes below therefore run first. They cannot alter the page, because the HTML string
        ' was already built from the escaped text.
        WebBrowser1.DocumentText = table ' this generates the webbrowser page ready for printing
        'the report will now be printed by the webbrowser's documentcompleted event

        TextBox1.Text = TextBox1.Text.Replace("&lt;", "<")
        TextBox2.Text = TextBox2.Text.Replace("&lt;", "<")
        TextBox3.Text = TextBox3.Text.Replace("&lt;", "<")
        TextBox4.Text = TextBox4.Text.Replace("&lt;", "<")
        TextBox5.Text = TextBox5.Text.Replace("&lt;", "<")
        TextBox6.Text = TextBox6.Text.Replace("&lt;", "<")
        TextBox7.Text = TextBox7.Text.Replace("&lt;", "<")
        TextBox8.Text = TextBox8.Text.Replace("&lt;", "<")
        TextBox9.Text = TextBox9.Text.Replace("&lt;", "<")
        RichTextBox1.Text = RichTextBox1.Text.Replace("&lt;", "<")
        RichTextBox2.Text = RichTextBox2.Text.Replace("&lt;", "<")
        RichTextBox3.Text = RichTextBox3.Text.Replace("&lt;", "<")
        RichTextBox4.Text = RichTextBox4.Text.Replace("&lt;", "<")
        RichTextBox5.Text = RichTextBox5.Text.Replace("&lt;", "<")
        RichTextBox6.Text = RichTextBox6.Text.Replace("&lt;", "<")
        RichTextBox7.Text = RichTextBox7.Text.Replace("&lt;", "<")
        RichTextBox8.Text = RichTextBox8.Text.Replace("&lt;", "<")
        RichTextBox9.Text = RichTextBox9.Text.Replace("&lt;", "<")

        ' Undoes the &gt; escaping, the second step of the restore in reverse of the escape order.
        TextBox1.Text = TextBox1.Text.Replace("&gt;", ">")
        TextBox2.Text = TextBox2.Text.Replace("&gt;", ">")
        TextBox3.Text = TextBox3.Text.Replace("&gt;", ">")
        TextBox4.Text = TextBox4.Text.Replace("&gt;", ">")
        TextBox5.Text = TextBox5.Text.Replace("&gt;", ">")
        TextBox6.Text = TextBox6.Text.Replace("&gt;", ">")
        TextBox7.Text = TextBox7.Text.Replace("&gt;", ">")
        TextBox8.Text = TextBox8.Text.Replace("&gt;", ">")
        TextBox9.Text = TextBox9.Text.Replace("&gt;", ">")
        RichTextBox1.Text = RichTextBox1.Text.Replace("&gt;", ">")
        RichTextBox2.Text = RichTextBox2.Text.Replace("&gt;", ">")
        RichTextBox3.Text = RichTextBox3.Text.Replace("&gt;", ">")
        RichTextBox4.Text = RichTextBox4.Text.Replace("&gt;", ">")
        RichTextBox5.Text = RichTextBox5.Text.Replace("&gt;", ">")
        RichTextBox6.Text = RichTextBox6.Text.Replace("&gt;", ">")
        RichTextBox7.Text = RichTextBox7.Text.Replace("&gt;", ">")
        RichTextBox8.Text = RichTextBox8.Text.Replace("&gt;", ">")
        RichTextBox9.Text = RichTextBox9.Text.Replace("&gt;", ">")


        ' Tags turn back into line feeds last, after the brackets are restored, which mirrors the
        ' escape order. Each control then holds its typed text again, ready for another click.
        TextBox1.Text = TextBox1.Text.Replace("<br />", vbLf)
        TextBox2.Text = TextBox2.Text.Replace("<br />", vbLf)
        TextBox3.Text = TextBox3.Text.Replace("<br />", vbLf)
        TextBox4.Text = TextBox4.Text.Replace("<br />", vbLf)
        TextBox5.Text = TextBox5.Text.Replace("<br />", vbLf)
        TextBox6.Text = TextBox6.Text.Replace("<br />", vbLf)
        TextBox7.Text = TextBox7.Text.Replace("<br />", vbLf)
        TextBox8.Text = TextBox8.Text.Replace("<br />", vbLf)
        TextBox9.Text = TextBox9.Text.Replace("<br />", vbLf)
        RichTextBox1.Text = RichTextBox1.Text.Replace("<br />", vbLf)
        RichTextBox2.Text = RichTextBox2.Text.Replace("<br />", vbLf)
        RichTextBox3.Text = RichTextBox3.Text.Replace("<br />", vbLf)
        RichTextBox4.Text = RichTextBox4.Text.Replace("<br />", vbLf)
        RichTextBox5.Text = RichTextBox5.Text.Replace("<br />", vbLf)
        RichTextBox6.Text = RichTextBox6.Text.Replace("<br />", vbLf)
        RichTextBox7.Text = RichTextBox7.Text.Replace("<br />", vbLf)
        RichTextBox8.Text = RichTextBox8.Text.Replace("<br />", vbLf)
        RichTextBox9.Text = RichTextBox9.Text.Replace("<br />", vbLf)


    End Sub

    ''' <summary>
    ''' Runs when WebBrowser1 finishes loading the HTML set by Button1_Click. The PageSetup registry
    ''' writes in that handler happen before the page is loaded, so they are already in place when
    ''' this preview dialog opens.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted


        WebBrowser1.ShowPrintPreviewDialog()

    End Sub

    ''' <summary>
    ''' Close raises FormClosed, so onClose restores the page setup and shows Form1 before the Show
    ''' call here runs. By the time this line executes, Form1 is already visible.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Form1.Show()
    End Sub


End Class
