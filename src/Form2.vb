''' <summary>
''' Builds a printable HTML page from four heading and body pairs laid out as a two-by-two table,
''' shows it in a WebBrowser control and opens the print preview once the page has loaded. Button1
''' escapes angle brackets and turns line feeds into break tags in the eight input controls, writes
''' the page, then reverses those replacements in the same controls. Before rendering, it zeroes the
''' Internet Explorer page-setup margins and blanks the header and footer in the current user's
''' registry. Closing the form writes fixed header, footer and margin values back, and every closing
''' path shows Form1 again.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Runs on every close, including the one started by Button2, so the values written here
    ''' replace the zeroed ones Button1 stores. Margins and the shrink flag are stored as strings,
    ''' not numbers.
    ''' </summary>
    Private Sub Form2_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.FormClosing

        ' CreateSubKey opens the PageSetup key for writing, and makes it where it is missing.
        With My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
            .SetValue("footer", "&u&b&d")
            .SetValue("header", "&w&bPage &p of &P")
            .SetValue("margin_bottom", "0.75")
            .SetValue("margin_top", "1")
            .SetValue("margin_left", "0.75")
            .SetValue("margin_right", "0.75")
            .SetValue("Shrink_To_Fit", "yes")
            .Close()
        End With

        ' onClose and Button2_Click also show this default instance of Form1; calling Show on a
        ' form that is already visible leaves it shown.
        Form1.Show()
    End Sub


    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' FormClosed follows FormClosing only when the close was not cancelled, so this runs after
    ''' Form2_Closing has written the registry values.
    ''' </summary>
    Private Sub onClose() Handles Me.FormClosed
        Form1.Show()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Angle brackets are escaped before newlines become "<br />", so the inserted tags are not
        ' escaped too. Example: "a<b" followed by a line feed becomes "a&lt;b<br />".
        TextBox1.Text = TextBox1.Text.Replace("<", "&lt;")
        TextBox2.Text = TextBox2.Text.Replace("<", "&lt;")
        TextBox3.Text = TextBox3.Text.Replace("<", "&lt;")
        TextBox4.Text = TextBox4.Text.Replace("<", "&lt;")
        RichTextBox1.Text = RichTextBox1.Text.Replace("<", "&lt;")
        RichTextBox2.Text = RichTextBox2.Text.Replace("<", "&lt;")
        RichTextBox3.Text = RichTextBox3.Text.Replace("<", "&lt;")
        RichTextBox4.Text = RichTextBox4.Text.Replace("<", "&lt;")

        ' The "<" pass has already run, and "&lt;" contains no ">", so this pass cannot touch the
        ' entities it produced.
        TextBox1.Text = TextBox1.Text.Replace(">", "&gt;")
        TextBox2.Text = TextBox2.Text.Replace(">", "&gt;")
        TextBox3.Text = TextBox3.Text.Replace(">", "&gt;")
        TextBox4.Text = TextBox4.Text.Replace(">", "&gt;")
        RichTextBox1.Text = RichTextBox1.Text.Replace(">", "&gt;")
        RichTextBox2.Text = RichTextBox2.Text.Replace(">", "&gt;")
        RichTextBox3.Text = RichTextBox3.Text.Replace(">", "&gt;")
        RichTextBox4.Text = RichTextBox4.Text.Replace(">", "&gt;")

        ' Only the line-feed character is matched, so in a carriage-return and line-feed pair the
        ' carriage return stays in the text and only the line feed becomes a tag.
        TextBox1.Text = TextBox1.Text.Replace(vbLf, "<br />")
        TextBox2.Text = TextBox2.Text.Replace(vbLf, "<br />")
        TextBox3.Text = TextBox3.Text.Replace(vbLf, "<br />")
        TextBox4.Text = TextBox4.Text.Replace(vbLf, "<br />")
        RichTextBox1.Text = RichTextBox1.Text.Replace(vbLf, "<br />")
        RichTextBox2.Text = RichTextBox2.Text.Replace(vbLf, "<br />")
        RichTextBox3.Text = RichTextBox3.Text.Replace(vbLf, "<br />")
        RichTextBox4.Text = RichTextBox4.Text.Replace(vbLf, "<br />")

        Dim html As String

        ' Zero margins and an empty header and footer are written before DocumentText is set,
        ' because the print preview opens from DocumentCompleted and needs these settings in place
        ' by then. They persist until Form2_Closing overwrites them.
        With My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Internet Explorer\PageSetup")
            .SetValue("margin_bottom", "0")
            .SetValue("margin_top", "0")
            .SetValue("margin_left", "0")
            .SetValue("margin_right", "0")
            .SetValue("footer", "")
            .SetValue("header", "")
            .SetValue("Shrink_To_Fit", "no")
            .Close()
        End With

        ' Row one holds pairs 1 and 2, row two holds pairs 3 and 4. Each cell's class sets that
        ' quadrant's padding, and each cell gets an h1 from a TextBox and a body from the matching
        ' RichTextBox, both already escaped.
        html = "<html>	<style>			@media print, screen{		@page {			size: portrait;		}			 body, html {			width:100%;			height:100%;			margin:0;			padding:0;		}		 table {			table-layout: fixed;			 writing-mode: tb-rl;			 overflow:hidden;		}		 tr {			 display:table;			 max-width:50%;			 width:50%;			 max-height:50%;			 height:50%;			 word-wrap:break-word;			 overflow:hidden;		}		 td {			 display:table-cell;			 text-align:center;			 max-width:50%;			 width:50%;			 max-height:50%;			 height:50%;			 word-wrap:break-word;			 overflow:hidden;			 vertical-align:middle;		 }		 .topleft{			 padding:2.6cm 0.7cm 0.2cm 2cm;		 }			 .topright{			 padding:2.6cm 2.1cm 0.2cm 0.6cm;			 		 }			 .bottomleft{			 padding:0.2cm 0.7cm 2.9cm 2cm;		 }			 .bottomright{			 padding:0.2cm 2.1cm 2.9cm 0.6cm;			 		 }		 .block {			display:block;			overflow:hidden;			width:100%;			word-wrap:break-word;			white-space:pre-wrap;			vertical-align: middle;			height:100%;			max-height:50%;				}		#top{			min-height:0 cm;			height:0 cm;			width:100%;			background-color:black;				}		h1{			vertical-align:top;			font-size:16pt;			padding-top:0.2cm;			padding-bottom:0.5cm;		}	}	</style>	<body>			<div id='top'></div>    	<table width='100%' height='98%' border='0'>            <tr>            	<td class='topleft'>                	<div class='block'><h1> " & TextBox1.Text & " </h1> " & RichTextBox1.Text & "</div>                                   	</td>                <td class='topright'>                        	<div class='block'><h1> " & TextBox2.Text & " </h1> " & RichTextBox2.Text & "</div>                </td>                  	</tr>                    <tr>                        	<td class='bottomleft'>                                	<div class='block'><h1> " & TextBox3.Text & " </h1>" & RichTextBox3.Text & "</div>                            </td>                            <td class='bottomright'>                            		<div class='block'><h1> " & TextBox4.Text & " </h1> " & RichTextBox4.Text & "</div>                       	</td>          	</tr>		</table>	</body></html>"
        ' Assigning DocumentText loads the page asynchronously. The preview is opened later by the
        ' DocumentCompleted handler, not here.
        WebBrowser1.DocumentText = html

        ' The html string already holds the escaped copy, so the controls can be turned back into
        ' editable text. Entities are restored first, then break tags become line feeds again.
        TextBox1.Text = TextBox1.Text.Replace("&lt;", "<")
        TextBox2.Text = TextBox2.Text.Replace("&lt;", "<")
        TextBox3.Text = TextBox3.Text.Replace("&lt;", "<")
        TextBox4.Text = TextBox4.Text.Replace("&lt;", "<")
        RichTextBox1.Text = RichTextBox1.Text.Replace("&lt;", "<")
        RichTextBox2.Text = RichTextBox2.Text.Replace("&lt;", "<")
        RichTextBox3.Text = RichTextBox3.Text.Replace("&lt;", "<")
        RichTextBox4.Text = RichTextBox4.Text.Replace("&lt;", "<")

        TextBox1.Text = TextBox1.Text.Replace("&gt;", ">")
        TextBox2.Text = TextBox2.Text.Replace("&gt;", ">")
        TextBox3.Text = TextBox3.Text.Replace("&gt;", ">")
        TextBox4.Text = TextBox4.Text.Replace("&gt;", ">")
        RichTextBox1.Text = RichTextBox1.Text.Replace("&gt;", ">")
        RichTextBox2.Text = RichTextBox2.Text.Replace("&gt;", ">")
        RichTextBox3.Text = RichTextBox3.Text.Replace("&gt;", ">")
        RichTextBox4.Text = RichTextBox4.Text.Replace("&gt;", ">")

        TextBox1.Text = TextBox1.Text.Replace("<br />", vbLf)
        TextBox2.Text = TextBox2.Text.Replace("<br />", vbLf)
        TextBox3.Text = TextBox3.Text.Replace("<br />", vbLf)
        TextBox4.Text = TextBox4.Text.Replace("<br />", vbLf)
        RichTextBox1.Text = RichTextBox1.Text.Replace("<br />", vbLf)
        RichTextBox2.Text = RichTextBox2.Text.Replace("<br />", vbLf)
        RichTextBox3.Text = RichTextBox3.Text.Replace("<br />", vbLf)
        RichTextBox4.Text = RichTextBox4.Text.Replace("<br />", vbLf)
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' DocumentCompleted fires after each load, so every click of Button1 opens a fresh preview
        ' once its page is ready.
        WebBrowser1.ShowPrintPreviewDialog()

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Close raises FormClosing and FormClosed, whose handlers already restore the registry
        ' values and show Form1 before the next line runs.
        Me.Close()
        Form1.Show()
    End Sub
End Class
