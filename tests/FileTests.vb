''' <summary>
''' Exercises saving, listing, loading, deleting and clearing flows kept as .pd2 files in the folder
''' DataFile points into. Answering runs an action, answers its dialogs in order with the given
''' replies and returns the texts shown, so each test also pins which prompts appear. The
''' unsavedChanges flag decides whether clearing, loading and closing ask to save first.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' Exactly one dialog, the name prompt, is allowed.
    ''' </summary>
    Private Sub SaveAs(ByVal form As PDValve.Form1, ByVal name As String)
        Assert.Equal({"Enter a name to save this flow"}, Answering(Sub() Raise(form, "btnSave_Click"), name))
    End Sub

    ''' <summary>
    ''' Gives every saved field a distinct value so the file can be checked position by position;
    ''' manual CCFM lets 150 be typed.
    ''' </summary>
    Private Sub FillIn(ByVal form As PDValve.Form1)
        form.txtPortNo.Text = "3"
        form.txtValveDia.Text = "1.5"
        form.txtStemDia.Text = "0.3"
        form.txtLift.Text = "0.4"
        form.txtBasePercent.Text = "75"
        form.txtCorrection.Text = "10"
        form.txtPortPercent.Text = "80"
        form.txtRange.Text = "200"
        form.txtSwirl.Text = "2.1"
        form.txtTumble.Text = "0.8"
        form.chkManualCCFM.Checked = True
        form.txtCCFM.Text = "150"
        form.txtPressure1.Text = "7"
        form.txtNotes.Text = "first" & vbCrLf & "second"
    End Sub

    <Fact>
    Public Sub SaveRejectsBadNamesAndAnEmptyNameSavesNothing()
        Using form As PDValve.Form1 = NewForm()
            form.txtPortNo.Text = "3"
            Dim replies As New List(Of String)
            ' Each of the ten forbidden characters costs a name prompt and a rejection, and the
            ' prompt repeats.
            For Each bad As Char In "\/:*?""<>|."
                replies.AddRange({"a" & bad & "b", "OK"})
            Next
            ' An empty name ends the loop with "Not saved.", making 10 × 2 + 2 = 22 dialogs.
            replies.AddRange({"", "OK"})
            Dim shown As List(Of String) = Answering(Sub() Raise(form, "btnSave_Click"), replies.ToArray())
            Assert.Equal(22, shown.Count)
            Assert.Equal(10, shown.Where(Function(text) text = "Filename contains invalid characters; please try again").Count())
            Assert.Equal("Not saved.", shown.Last())
            Assert.True(form.unsavedChanges)
            Assert.Empty(Directory.GetFiles(DataFile("")))
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheV201LayoutWithTheRightPortOnlyForDualTypes()
        Using form As PDValve.Form1 = NewForm()
            FillIn(form)
            SaveAs(form, "single")
            Assert.False(form.unsavedChanges)
            Assert.Equal({"single"}, form.ListBox1.Items.Cast(Of String))
            ' Version, type, eleven fields with flow pressure at its default 28, manual flag,
            ' CCFM, eight readings, one line per notes line, end marker: 26 lines.
            Assert.Equal({"V2.01", "Single Intake", "3", "1.5", "0.3", "0.4", "75", "10", "28", "80", "200", "2.1", "0.8", "True", "150", "7", "", "", "", "", "", "", "", "first", "second", "PDV-END-NOTES"}, File.ReadAllLines(DataFile("single.pd2")))

            form.cmbIntExt.SelectedIndex = 3
            form.txtPressureR2.Text = "9"
            SaveAs(form, "dual")
            Dim lines As String() = File.ReadAllLines(DataFile("dual.pd2"))
            ' A dual type adds the eight right-port readings after the left ones, at indexes 23 to
            ' 30, so 26 + 8 = 34.
            Assert.Equal(34, lines.Length)
            Assert.Equal("Dual Exhaust", lines(1))
            Assert.Equal({"", "9", "", "", "", "", "", ""}, lines.Skip(23).Take(8))
        End Using
    End Sub

    <Fact>
    Public Sub TheListShowsAllByNameOrRecentFirstAndFindFilters()
        Using form As PDValve.Form1 = NewForm()
            For Each name As String In {"c", "a", "B"}
                File.WriteAllText(DataFile(name & ".pd2"), "V2.01")
                ' Offsets by character code, 99, 97 and 66 minutes, make c newest and B oldest.
                File.SetLastWriteTime(DataFile(name & ".pd2"), Date.Now.AddMinutes(Asc(name)))
            Next
            File.WriteAllText(DataFile("notes.txt"), "")
            ' Only .pd2 names are listed, without extension and sorted ignoring case.
            form.populateAllFiles()
            Assert.Equal({"a", "B", "c"}, form.ListBox1.Items.Cast(Of String))
            ' A tab control raises SelectedIndexChanged only once it has a window handle; making
            ' one neither shows the form nor loads it.
            Assert.NotEqual(IntPtr.Zero, form.FileTabs.Handle)
            ' Tab 1 lists the newest write time first.
            form.FileTabs.SelectedIndex = 1
            Assert.Equal({"c", "a", "B"}, form.ListBox1.Items.Cast(Of String))
            ' The filter ignores case; Button2_Click empties it and restores the full list.
            form.txtFilter.Text = "b"
            Assert.Equal({"B"}, form.ListBox1.Items.Cast(Of String))
            Raise(form, "Button2_Click")
            Assert.Equal("", form.txtFilter.Text)
            Assert.Equal(3, form.ListBox1.Items.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingARecordLoadsEveryField()
        Using form As PDValve.Form1 = NewForm()
            FillIn(form)
            form.cmbIntExt.SelectedIndex = 2
            form.txtPressureR8.Text = "28"
            SaveAs(form, "flow")
            Raise(form, "clear_Click")
            form.chkManualCCFM.Checked = False
            form.cmbIntExt.SelectedIndex = 0
            ' With the flag cleared, selecting the entry loads without a save prompt, and the type
            ' and manual flag were moved off their saved values so the load must restore them.
            form.unsavedChanges = False

            form.ListBox1.SelectedIndex = 0
            Assert.Equal({"Dual Intake", "3", "1.5", "0.3", "0.4", "75", "10", "28", "80", "200", "2.1", "0.8", "150", "7", "28"},
                         {form.cmbIntExt.Text, form.txtPortNo.Text, form.txtValveDia.Text, form.txtStemDia.Text, form.txtLift.Text, form.txtBasePercent.Text, form.txtCorrection.Text, form.txtFlowPressure.Text, form.txtPortPercent.Text, form.txtRange.Text, form.txtSwirl.Text, form.txtTumble.Text, form.txtCCFM.Text, form.txtPressure1.Text, form.txtPressureR8.Text})
            Assert.True(form.chkManualCCFM.Checked)
            Assert.Equal("first" & vbCrLf & "second", form.txtNotes.Text)
            ' The table is recalculated on load: 150 / 8 = 18.75 at a reading equal to the flow
            ' pressure.
            Assert.Equal(18.75, Val(form.txtCFMR8.Text))
            ' Filling fields during a load leaves the form marked saved.
            Assert.False(form.unsavedChanges)
        End Using
    End Sub

    <Fact>
    Public Sub LoadingAsksFirstAndACancelledSaveKeepsTheForm()
        Using form As PDValve.Form1 = NewForm()
            form.txtPortNo.Text = "1"
            SaveAs(form, "flow")
            form.txtPortNo.Text = "2"

            ' Yes, then an empty name: the save fails, so the load is abandoned and the edit
            ' stays.
            Dim shown As List(Of String) = Answering(Sub() form.ListBox1.SelectedIndex = 0, "Yes", "", "OK")
            Assert.Equal("Do you want to save this flow before loading flow?", shown.First())
            Assert.Equal("Not saved.", shown.Last())
            Assert.Equal("2", form.txtPortNo.Text)
            Assert.True(form.unsavedChanges)

            ' Re-selecting index 0 would raise no change event, so the list goes through -1 first.
            form.ListBox1.SelectedIndex = -1
            Answering(Sub() form.ListBox1.SelectedIndex = 0, "No")
            Assert.Equal("1", form.txtPortNo.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AFileOfAnotherVersionLoadsNothingAndOneCutShortLoadsWhatItHas()
        Using form As PDValve.Form1 = NewForm()
            ' A first line of V1.00 brings one refusal and loads nothing.
            File.WriteAllLines(DataFile("old.pd2"), {"V1.00", "Single Intake", "3"})
            form.populateAllFiles()
            Dim shown As List(Of String) = Answering(Sub() form.ListBox1.SelectedIndex = 0, "OK")
            Assert.Equal({"This file was not saved by this version of the program, and can not be read"}, shown)
            Assert.Equal("", form.txtPortNo.Text)

            ' The notes end with the file when the end marker is missing.
            File.WriteAllLines(DataFile("cut.pd2"), {"V2.01", "Single Intake", "3"}.Concat(Enumerable.Repeat("", 10)).Concat({"False"}).Concat(Enumerable.Repeat("", 9)).Concat({"cut"}))
            form.populateAllFiles()
            form.ListBox1.SelectedIndex = 0
            Assert.Equal("3", form.txtPortNo.Text)
            Assert.Equal("cut", form.txtNotes.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRecordOnlyOnYes()
        Using form As PDValve.Form1 = NewForm()
            SaveAs(form, "a")
            SaveAs(form, "b")
            form.ListBox1.SelectedIndex = 0
            ' The list is sorted by name, so the entry asked about is a; No keeps both the file
            ' and the list.
            Dim shown As List(Of String) = Answering(Sub() Raise(form, "Button1_Click_2"), "No")
            Assert.Equal({"Are you sure you want to delete a?"}, shown)
            Assert.True(File.Exists(DataFile("a.pd2")))
            Assert.Equal(2, form.ListBox1.Items.Count)

            Answering(Sub() Raise(form, "Button1_Click_2"), "Yes")
            Assert.False(File.Exists(DataFile("a.pd2")))
            Assert.Equal({"b"}, form.ListBox1.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub ClearAsksFirstThenEmptiesTheForm()
        Using form As PDValve.Form1 = NewForm()
            FillIn(form)
            ' Clearing resets flow pressure to 28 rather than blanking it, and the averages to 0.
            form.txtFlowPressure.Text = "20"
            ' No declines saving, and the form is cleared and left marked saved.
            Dim shown As List(Of String) = Answering(Sub() Raise(form, "clear_Click"), "No")
            Assert.Equal({"Do you want to save this flow before clearing the form?"}, shown)
            Assert.Equal("", form.txtValveDia.Text & form.txtPortNo.Text & form.txtCCFM.Text & form.txtPressure1.Text & form.txtNotes.Text)
            Assert.Equal("28", form.txtFlowPressure.Text)
            Assert.Equal("0", form.txtPressureAvg.Text)
            Assert.Equal("0", form.txtPressureAvgR.Text)
            Assert.False(form.unsavedChanges)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingWithUnsavedChangesAsksToSave()
        Using form As PDValve.Form1 = NewForm()
            form.txtPortNo.Text = "3"
            Dim closing As New FormClosingEventArgs(CloseReason.UserClosing, False)
            ' Yes then an empty name fails the save, so closing is cancelled.
            Dim shown As List(Of String) = Answering(Sub() Raise(form, "Form1_FormClosing", closing), "Yes", "", "OK")
            Assert.Equal("Do you want to save this flow before quitting?", shown.First())
            Assert.True(closing.Cancel)

            closing = New FormClosingEventArgs(CloseReason.UserClosing, False)
            ' No lets the form close unsaved.
            Answering(Sub() Raise(form, "Form1_FormClosing", closing), "No")
            Assert.False(closing.Cancel)
        End Using
    End Sub

End Class
