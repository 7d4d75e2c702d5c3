Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program once through its own entry point, on a thread of its own, and runs each
''' test's steps on that thread, where its forms live.
''' </summary>
Friend Module App

    Private ReadOnly Main As Form = Start()

    ' Only the program's thread touches Windows Forms until Form1 is up: Mono's X11 driver starts on
    ' the first thread that does.
    Private Function Start() As Form
        ' The program's users run it in Swedish, where numbers are written with a decimal comma.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("sv-SE")
        Dim shown As Form = Nothing
        Dim ready As New ManualResetEventSlim()
        Dim program As New Thread(Sub()
                                      AddHandler Application.Idle, Sub()
                                                                       shown = Application.OpenForms("Form1")
                                                                       If shown IsNot Nothing Then ready.Set()
                                                                   End Sub
                                      GetType(WindowsApplication1.Form1).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
                                  End Sub)
        program.IsBackground = True
        program.SetApartmentState(ApartmentState.STA)
        program.Start()
        If Not ready.Wait(30000) Then Throw New TimeoutException("Form1 did not open")
        Return shown
    End Function

    ''' <summary>Runs the steps on the program's thread, with its main window.</summary>
    Public Sub Ui(steps As Action(Of Form))
        Main.Invoke(steps, Main)
    End Sub

    ''' <summary>Opens a sheet through its button on Form1, runs the steps on it and closes it.</summary>
    Public Sub OnSheet(form1Button As String, sheetName As String, steps As Action(Of Form))
        Ui(Sub(form1)
               Press(form1, form1Button)
               Dim sheet As Form = Application.OpenForms(sheetName)
               Try
                   steps(sheet)
               Finally
                   sheet.Close()
               End Try
           End Sub)
    End Sub

    Public Sub Press(form As Form, button As String)
        DirectCast(form.Controls(button), Button).PerformClick()
    End Sub

    Public Function Boxes(form As Form) As List(Of TextBoxBase)
        Return form.Controls.OfType(Of TextBoxBase)().ToList()
    End Function

    ''' <summary>The values that every sheet writes before it prints.</summary>
    Public ReadOnly PrintSetup As New Dictionary(Of String, String) From {
        {"margin_bottom", "0"}, {"margin_top", "0"}, {"margin_left", "0"}, {"margin_right", "0"},
        {"footer", ""}, {"header", ""}, {"Shrink_To_Fit", "no"}}

    ''' <summary>Defaults that every sheet writes back on close.</summary>
    Public ReadOnly Defaults As New Dictionary(Of String, String) From {
        {"footer", "&u&b&d"}, {"header", "&w&bPage &p of &P"}, {"margin_bottom", "0.75"}}

    ''' <summary>
    ''' Marks the values unset in the page setup key, or deletes the key, runs the step and asserts
    ''' that it wrote them, as strings like every value in the key.
    ''' </summary>
    Public Sub AssertWrites(values As Dictionary(Of String, String), stepThatWrites As Action, Optional withoutKey As Boolean = False)
        If withoutKey Then
            My.Computer.Registry.CurrentUser.DeleteSubKeyTree("Software\Microsoft\Internet Explorer\PageSetup", False)
        Else
            Using key = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\PageSetup", True)
                For Each name In values.Keys
                    key.SetValue(name, "unset")
                Next
            End Using
        End If
        stepThatWrites()
        Using key = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\PageSetup")
            For Each pair In values
                Assert.Equal(pair.Value, CStr(key.GetValue(pair.Key)))
            Next
            For Each name In key.GetValueNames()
                Assert.Equal(Microsoft.Win32.RegistryValueKind.String, key.GetValueKind(name))
            Next
        End Using
    End Sub

    ''' <summary>Runs the step, closing each modal dialog that it opens; returns how many it closed.</summary>
    Public Function ClosingDialogs(stepThatShows As Action) As Integer
        Dim closed = 0
        Using closer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each dialog In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal).ToList()
                                            closed += 1
                                            dialog.Close()
                                        Next
                                    End Sub
            closer.Start()
            stepThatShows()
        End Using
        Return closed
    End Function

End Module
