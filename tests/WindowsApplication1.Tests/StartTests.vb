''' <summary>The start, Form1's buttons, and Avbryt and the close box on every sheet.</summary>
Public Class StartTests

    <Theory>
    <InlineData("Button1", "Form2", "Button2")>
    <InlineData("Button2", "Form3", "Button2")>
    <InlineData("Button3", "Form6", "Button4")>
    <InlineData("Button4", "FormEtikett", "Button4")>
    <InlineData("Button5", "FormKort", "Button2")>
    Public Sub EachButtonOpensItsSheetAndAvbrytShowsForm1Again(form1Button As String, sheetName As String, avbryt As String)
        Ui(Sub(form1)
               Assert.True(form1.Visible)
               Press(form1, form1Button)
               Dim sheet As Form = Application.OpenForms(sheetName)
               Assert.True(sheet.Visible)
               Assert.False(form1.Visible)

               AssertWrites(Defaults, Sub() Press(sheet, avbryt))
               Assert.True(sheet.IsDisposed)
               Assert.True(form1.Visible)
           End Sub)
    End Sub

    ' On these sheets Avbryt shows Form1 itself; the close box relies on the closing handlers.
    <Theory>
    <InlineData("Button1", "Form2")>
    <InlineData("Button2", "Form3")>
    <InlineData("Button5", "FormKort")>
    Public Sub CloseBoxShowsForm1AndWritesDefaults(form1Button As String, sheetName As String)
        Ui(Sub(form1)
               Press(form1, form1Button)
               AssertWrites(Defaults, Sub() Application.OpenForms(sheetName).Close())
               Assert.True(form1.Visible)
           End Sub)
    End Sub

End Class
