'Starts the harness as My.Application does, on a thread of its own, once for all the tests, on the
'tests' sensors file; the tests work on the form through Invoke.
Public Class HarnessFixture

    Friend ReadOnly Form As RgrTest_Tabbed

    Public Sub New()
        Environment.SetEnvironmentVariable("LB_SENSORS", IO.Path.Combine(AppContext.BaseDirectory, "sensors.txt"))
        Dim ui As New Thread(Sub() GetType(RgrTest_Tabbed).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        ui.SetApartmentState(ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        Do Until Form IsNot Nothing AndAlso Form.IsHandleCreated
            Thread.Sleep(100)
            Try
                Form = Application.OpenForms.OfType(Of RgrTest_Tabbed)().FirstOrDefault()
            Catch ex As InvalidOperationException 'the collection changed while it was read
            End Try
        Loop
    End Sub

    Friend Function Ui(Of T)(ByVal work As Func(Of T)) As T
        Return CType(Form.Invoke(work), T)
    End Function

    Friend Sub Ui(ByVal work As Action)
        Form.Invoke(work)
    End Sub

    'Sets the inputs, selects the button's tab, clicks the button and reads the result control.
    Friend Function Press(ByVal button As Button, ByVal result As Control, Optional ByVal inputs As Action = Nothing) As String
        Return Ui(Function()
                      If inputs IsNot Nothing Then inputs()
                      If TypeOf button.Parent Is TabPage Then Form.tabMain.SelectedTab = CType(button.Parent, TabPage)
                      button.PerformClick()
                      Return result.Text
                  End Function)
    End Function

    'Clicks a button that opens a modal InputBox or MsgBox and answers it from a timer on the form's thread: an
    'InputBox gets the reply typed and OK, or Cancel where the reply is Nothing. Gives what the dialog showed: the
    'InputBox's text, or the MsgBox's message (which Mono's message box keeps in its field msgbox_text).
    Friend Function Answer(ByVal button As Button, ByVal reply As String, Optional ByVal inputs As Action = Nothing) As String
        Dim shown As String = Nothing
        Dim timer As System.Windows.Forms.Timer = Ui(Function() New System.Windows.Forms.Timer With {.Interval = 100})
        AddHandler timer.Tick, Sub()
                                   Dim dialog As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Form)
                                   If dialog Is Nothing Then Exit Sub
                                   timer.Stop()
                                   Dim box As TextBox = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                                   If box Is Nothing Then
                                       shown = CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog))
                                       dialog.Close()
                                       Exit Sub
                                   End If
                                   shown = box.Text
                                   If reply IsNot Nothing Then box.Text = reply
                                   dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = If(reply Is Nothing, "Cancel", "OK")).PerformClick()
                               End Sub
        Ui(Sub() timer.Start())
        Press(button, button, inputs)
        Ui(Sub() timer.Dispose())
        Return shown
    End Function

    'Does the work in the culture named: each call that Ui hands the form's thread runs in the caller's culture.
    Friend Sub InCulture(ByVal name As String, ByVal work As Action)
        Dim own As Globalization.CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            work()
        Finally
            Thread.CurrentThread.CurrentCulture = own
        End Try
    End Sub

End Class

'The tests' base: the harness and its form.
Public MustInherit Class HarnessTests

    Protected ReadOnly H As HarnessFixture
    Protected ReadOnly F As RgrTest_Tabbed

    Protected Sub New(ByVal harness As HarnessFixture)
        H = harness
        F = harness.Form
    End Sub

End Class

<CollectionDefinition("Harness")>
Public Class HarnessCollection
    Implements ICollectionFixture(Of HarnessFixture)
End Class
