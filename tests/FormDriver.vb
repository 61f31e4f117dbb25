Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 behind its licence check: the form is built but never shown, and each test gets
''' its own data folder.
''' </summary>
Module FormDriver

    ''' <summary>
    ''' A new form over a new, empty data folder, in the state Form1_Load leaves it in after the
    ''' licence check.
    ''' </summary>
    Function NewForm() As PDValve.Form1
        Dim dataHome As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(dataHome, "PDVData"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", dataHome)
        Dim form As New PDValve.Form1
        form.populateAllFiles()
        form.cmbIntExt.SelectedIndex = 0
        form.unsavedChanges = False
        Return form
    End Function

    ''' <summary>A new form at flow pressure 28 and CCFM 160 (20 a location), with area 1.885.</summary>
    Function FormAtCCFM160() As PDValve.Form1
        Dim form As PDValve.Form1 = NewForm()
        form.txtValveDia.Text = "1.5"
        form.txtLift.Text = "0.4"
        form.txtRange.Text = "200"
        form.txtPortPercent.Text = "80"
        Return form
    End Function

    Function DataFile(ByVal name As String) As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "PDVData", name)
    End Function

    ''' <summary>Calls one of the form's private event handlers, as a click would.</summary>
    Sub Raise(ByVal form As PDValve.Form1, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {form, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs the action and answers the modal dialogs it opens, in turn: a message box by the text
    ''' of the button to click, an input box by the text to enter before OK. A dialog past the last
    ''' reply is closed. Returns the text each dialog showed.
    ''' </summary>
    Function Answering(ByVal action As Action, ByVal ParamArray replies() As String) As List(Of String)
        Dim shown As New List(Of String)
        Dim pending As New Queue(Of String)(replies)
        Using ticker As New Timer With {.Interval = 50}
            AddHandler ticker.Tick,
                Sub()
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        If TypeOf dialog Is PDValve.Form1 Then Continue For
                        Dim input As TextBox = dialog.Controls.OfType(Of TextBox).FirstOrDefault()
                        If input Is Nothing Then
                            shown.Add(dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog))
                        Else
                            shown.Add(dialog.Controls.OfType(Of Label).First().Text)
                        End If
                        If pending.Count = 0 Then
                            dialog.Close()
                        ElseIf input Is Nothing Then
                            Dim reply As String = pending.Dequeue()
                            dialog.Controls.OfType(Of Button).First(Function(b) b.Text = reply).PerformClick()
                        Else
                            input.Text = pending.Dequeue()
                            CType(dialog.AcceptButton, Button).PerformClick()
                        End If
                    Next
                End Sub
            ticker.Start()
            action()
        End Using
        Return shown
    End Function

End Module
