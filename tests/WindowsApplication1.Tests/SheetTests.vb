''' <summary>Skriv ut, Töm rutor and Autofyll från ruta 1 on the sheets.</summary>
Public Class SheetTests

    ''' <summary>
    ''' Each box gets this text with its index in front, so it holds a &lt;, a &gt; and a line feed,
    ''' and no two boxes match; box 0, for example, gets "0a&lt;b&gt;", a line feed, then "c".
    ''' </summary>
    Private Const Typed As String = "a<b>" & vbLf & "c"

    ' These sheets escape <, > and line feeds in their boxes for the page, then restore them;
    ' FormKort first reminds the user to switch to landscape.
    <Theory>
    <InlineData("Button1", "Form2", 8)>
    <InlineData("Button2", "Form3", 18)>
    <InlineData("Button5", "FormKort", 8)>
    Public Sub SkrivUtWritesPageSetupAndShowsTheTypedTextAgain(form1Button As String, sheetName As String, boxCount As Integer)
        OnSheet(form1Button, sheetName,
                Sub(sheet)
                    Dim boxes = App.Boxes(sheet)
                    Assert.Equal(boxCount, boxes.Count)
                    For i = 0 To boxes.Count - 1
                        boxes(i).Text = i & Typed
                    Next
                    ' AssertWrites runs inside ClosingDialogs so that FormKort's modal landscape
                    ' reminder is closed instead of blocking the print step; the return value
                    ' counts those dialogs.
                    Dim reminders = ClosingDialogs(Sub() AssertWrites(PrintSetup, Sub() Press(sheet, "Button1")))
                    ' Only FormKort shows exactly one reminder; the other sheets show none.
                    Assert.Equal(If(sheetName = "FormKort", 1, 0), reminders)
                    ' The text must come back exactly as typed, so the escaping done for the page
                    ' must be undone afterwards.
                    For i = 0 To boxes.Count - 1
                        Assert.Equal(i & Typed, boxes(i).Text)
                    Next
                End Sub)
    End Sub

    <Theory>
    <InlineData("Button3", "Form6", 17)>
    <InlineData("Button4", "FormEtikett", 34)>
    Public Sub SkrivUtWritesPageSetupAndLeavesTheBoxes(form1Button As String, sheetName As String, boxCount As Integer)
        OnSheet(form1Button, sheetName,
                Sub(sheet)
                    ' The texts are snapshotted before printing, in control order, and compared
                    ' whole afterwards.
                    Dim before = Texts(sheet)
                    Assert.Equal(boxCount, before.Count)
                    AssertWrites(PrintSetup, Sub() Press(sheet, "Button1"))
                    Assert.Equal(before, Texts(sheet))
                End Sub)
    End Sub

    ' Where Internet Explorer has not yet made its page setup key, Skriv ut and the close make it.
    <Theory>
    <InlineData("Button1", "Form2")>
    <InlineData("Button2", "Form3")>
    <InlineData("Button3", "Form6")>
    <InlineData("Button4", "FormEtikett")>
    <InlineData("Button5", "FormKort")>
    Public Sub SkrivUtAndCloseWriteAMissingPageSetupKey(form1Button As String, sheetName As String)
        ' This test uses Ui rather than OnSheet because it closes the sheet itself, inside
        ' AssertWrites.
        Ui(Sub(form1)
               Press(form1, form1Button)
               Dim sheet As Form = Application.OpenForms(sheetName)
               ' Skriv ut runs with the key deleted first; ClosingDialogs keeps FormKort's
               ' reminder from blocking.
               ClosingDialogs(Sub() AssertWrites(PrintSetup, Sub() Press(sheet, "Button1"), withoutKey:=True))
               ' The key is deleted again before the close, so the close must create it and write
               ' the Defaults.
               AssertWrites(Defaults, Sub() sheet.Close(), withoutKey:=True)
               Assert.True(form1.Visible)
           End Sub)
    End Sub

    <Theory>
    <InlineData("Button3", "Form6")>
    <InlineData("Button4", "FormEtikett")>
    Public Sub TomRutorEmptiesEveryBox(form1Button As String, sheetName As String)
        OnSheet(form1Button, sheetName,
                Sub(sheet)
                    Press(sheet, "Button3")
                    Assert.All(Texts(sheet), Sub(text) Assert.Equal("", text))
                End Sub)
    End Sub

    <Theory>
    <InlineData("Button3", "Form6")>
    <InlineData("Button4", "FormEtikett")>
    Public Sub AutofyllCopiesBox1IntoEveryBox(form1Button As String, sheetName As String)
        OnSheet(form1Button, sheetName,
                Sub(sheet)
                    ' The value includes a non-ASCII letter and a space, so the copy must keep
                    ' them as they are.
                    sheet.Controls("TextBox1").Text = "Pärm 7"
                    Press(sheet, "Button2")
                    Assert.All(Texts(sheet), Sub(text) Assert.Equal("Pärm 7", text))
                End Sub)
    End Sub

    ''' <summary>
    ''' Texts are read in control order, the same order Boxes returns.
    ''' </summary>
    Private Shared Function Texts(sheet As Form) As List(Of String)
        Return App.Boxes(sheet).Select(Function(b) b.Text).ToList()
    End Function

End Class
