' Handles the flow-bench form's arithmetic and its saved files. Edits to the inputs feed
' calculateCCFM, which derives the corrected CFM and hands off to recalculateWholeTable and
' recalculateTable; these fill each row's CFM and velocity, then refresh the averages and the two
' picture boxes. The handlers share two pieces of state: the unsavedChanges flag, which edits set
' and which a save, load or clear resets, and allowPaint, which the loader turns off so its many
' field assignments do not repaint the pictures one by one. doSave writes one line per field to a
' .pd2 text file under the local application data PDVData folder, and the ListBox1 handler reads
' the same lines back in the same order, so the two must change together. Loading and clearing
' both offer to save first and go ahead only when unsavedChanges ends up False.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Port percent and range (below) both feed calculateCCFM, so an edit to either recomputes the
    ''' corrected CFM and every row derived from it before marking the flow unsaved.
    ''' </summary>
    Private Sub txtPortPercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPortPercent.TextChanged
        calculateCCFM()
        setUnsaved(True)
    End Sub

    Private Sub txtRange_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRange.TextChanged
        calculateCCFM()
        setUnsaved(True)
    End Sub

    ''' <summary>
    ''' The corrected CFM is range times port percent as a fraction, plus the correction; Val turns
    ''' blank or non-numeric text into 0, so missing inputs count as zero. Example: range 200, port
    ''' percent 75 and correction 10 give 200 * 0.75 + 10 = 160, shown in txtCCFM with the leading
    ''' space Str gives positive numbers, and 160 / 8 = 20 in txtCCFMDiv8.
    ''' </summary>
    Private Sub calculateCCFM()
        Dim portPercent As Double, range As Double, ccfm As Double
        portPercent = Val(txtPortPercent.Text)
        range = Val(txtRange.Text)
        ccfm = range * (portPercent / 100) + Val(txtCorrection.Text)
        ' Assigning txtCCFM raises txtCCFM_TextChanged only when the text actually changes; the
        ' steps after it still update the per-row value and the table when the text stays the
        ' same.
        txtCCFM.Text = Str(ccfm)
        txtCCFMDiv8.Text = Str(round2Digits(ccfm / 8))
        recalculateWholeTable()
    End Sub

    ''' <summary>
    ''' Fills one row from its pressure reading: CFM = sqrt(flow pressure / row pressure) *
    ''' corrected CFM / 8, and velocity = CFM / valve area * 2.4, both rounded to two places.
    ''' Example: flow pressure 28, row pressure 7 and corrected CFM 160 give sqrt(4) * 160 / 8 = 40
    ''' CFM, and with valve area 2 a velocity of 40 / 2 * 2.4 = 48.
    ''' </summary>
    Public Sub recalculateTable(ByVal pressureBox As TextBox, ByVal cfmBox As Label, ByVal velocityBox As Label, ByVal reCalc As Boolean)
        ' A zero, negative, blank or non-numeric pressure skips the row, leaving its CFM and
        ' velocity labels as they were and keeping the row pressure out of the division.
        If Val(pressureBox.Text) > 0 Then
            cfmBox.Text = Str(round2Digits(Math.Sqrt(Val(txtFlowPressure.Text) / Val(pressureBox.Text)) * Val(txtCCFM.Text) / 8))
            ' Velocity is computed from the rounded text just written to the CFM label, not from
            ' the unrounded value.
            velocityBox.Text = Str(round2Digits(Val(cfmBox.Text) / Val(txtValveArea.Text) * 2.4))
            ' reCalc lets a caller that updates many rows leave the averages and picture refresh
            ' to the last row. While allowPaint is False during a file load, the averages still
            ' update, but the pictures wait for the loader to refresh them once at the end.
            If reCalc Then
                updateAverages()
                If allowPaint Then
                    updateWheel()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Averages each column over all eight rows, with blanks counting as zero, so a partly filled
    ''' table gives a lower average (four rows of 40 CFM average 20). The CFM average is copied to
    ''' the validation area, and the validation difference is corrected CFM / 8 minus that average,
    ''' e.g. 20 - 18.5 = 1.5.
    ''' </summary>
    Public Sub updateAverages()
        Dim value As Double

        value = Val(txtPressure1.Text) + Val(txtPressure2.Text) + Val(txtPressure3.Text) + Val(txtPressure4.Text) + Val(txtPressure5.Text) + Val(txtPressure6.Text) + Val(txtPressure7.Text) + Val(txtPressure8.Text)
        txtPressureAvg.Text = Str(round2Digits(value / 8))

        value = Val(txtCFM1.Text) + Val(txtCFM2.Text) + Val(txtCFM3.Text) + Val(txtCFM4.Text) + Val(txtCFM5.Text) + Val(txtCFM6.Text) + Val(txtCFM7.Text) + Val(txtCFM8.Text)
        txtCFMAvg.Text = Str(round2Digits(value / 8))
        txtValidAvgCFM.Text = txtCFMAvg.Text
        txtValidDiff.Text = Str(round2Digits(Val(txtCCFMDiv8.Text) - Val(txtValidAvgCFM.Text)))

        value = Val(txtVelocity1.Text) + Val(txtVelocity2.Text) + Val(txtVelocity3.Text) + Val(txtVelocity4.Text) + Val(txtVelocity5.Text) + Val(txtVelocity6.Text) + Val(txtVelocity7.Text) + Val(txtVelocity8.Text)
        txtVelocityAvg.Text = Str(round2Digits(value / 8))

        ' The second (R) set of rows is averaged only when cmbIntExt has its third or a later item
        ' selected. doSave and the loader use the same test to decide whether the R pressures are
        ' in the file.
        If cmbIntExt.SelectedIndex > 1 Then
            value = Val(txtPressureR1.Text) + Val(txtPressureR2.Text) + Val(txtPressureR3.Text) + Val(txtPressureR4.Text) + Val(txtPressureR5.Text) + Val(txtPressureR6.Text) + Val(txtPressureR7.Text) + Val(txtPressureR8.Text)
            txtPressureAvgR.Text = Str(round2Digits(value / 8))

            value = Val(txtCFMR1.Text) + Val(txtCFMR2.Text) + Val(txtCFMR3.Text) + Val(txtCFMR4.Text) + Val(txtCFMR5.Text) + Val(txtCFMR6.Text) + Val(txtCFMR7.Text) + Val(txtCFMR8.Text)
            txtCFMAvgR.Text = Str(round2Digits(value / 8))
            txtValidAvgCFMR.Text = txtCFMAvgR.Text
            ' Both valve sets are checked against the same corrected CFM / 8.
            txtValidDiffR.Text = Str(round2Digits(Val(txtCCFMDiv8.Text) - Val(txtValidAvgCFMR.Text)))

            value = Val(txtVelocityR1.Text) + Val(txtVelocityR2.Text) + Val(txtVelocityR3.Text) + Val(txtVelocityR4.Text) + Val(txtVelocityR5.Text) + Val(txtVelocityR6.Text) + Val(txtVelocityR7.Text) + Val(txtVelocityR8.Text)
            txtVelocityAvgR.Text = Str(round2Digits(value / 8))
        End If

    End Sub

    ''' <summary>
    ''' Refresh invalidates and redraws both picture boxes straight away rather than on a later
    ''' paint.
    ''' </summary>
    Public Sub updateWheel()
        PictureBox1.Refresh()
        PictureBox2.Refresh()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        doSave()
    End Sub

    ''' <summary>
    ''' Keeps asking for a name until it is valid or the prompt comes back empty. InputBox returns
    ''' an empty string on cancel, so cancelling and entering nothing both end with "Not saved." and
    ''' leave unsavedChanges as it was, which the load and clear handlers rely on to abort.
    ''' </summary>
    Private Sub doSave()
        Dim name As String, i As Integer, ok As Boolean, cancel As Boolean
        ok = False
        cancel = False
        While ok = False And cancel = False
            name = InputBox("Enter a name to save this flow", "")
            If name = "" Then
                cancel = True
                MsgBox("Not saved.")
            Else
                ok = True
                ' Rejects any name containing a backslash, double quote, forward slash, colon,
                ' asterisk, question mark, angle bracket, pipe or dot; one bad character leaves ok
                ' False, so the loop asks again.
                For i = 1 To Len(name)
                    If InStr("\" & Chr(34) & "/:*?<>|.", Mid(name, i, 1)) > 0 Then
                        ok = False
                    End If
                Next
                If ok = False Then
                    MsgBox("Filename contains invalid characters; please try again")
                Else
                    ' CreateText overwrites an existing flow of the same name without asking, and
                    ' throws if the PDVData folder does not already exist.
                    Dim outWriter As System.IO.StreamWriter = System.IO.File.CreateText(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\PDVData\" & name & ".pd2")
                    ' The line order is the file format: the loader reads the same fields in the
                    ' same sequence and refuses any file whose first line is not this exact
                    ' version string.
                    outWriter.WriteLine("V2.01")                 ' version number
                    outWriter.WriteLine(cmbIntExt.Text)          ' valve type
                    outWriter.WriteLine(txtPortNo.Text)          ' port number
                    outWriter.WriteLine(txtValveDia.Text)        ' valve diameter
                    outWriter.WriteLine(txtStemDia.Text)         ' stem diameter
                    outWriter.WriteLine(txtLift.Text)            ' valve lift
                    outWriter.WriteLine(txtBasePercent.Text)     ' base percent
                    outWriter.WriteLine(txtCorrection.Text)      ' CCFM correction
                    outWriter.WriteLine(txtFlowPressure.Text)    ' flow pressure
                    outWriter.WriteLine(txtPortPercent.Text)     ' port percent
                    outWriter.WriteLine(txtRange.Text)           ' range
                    outWriter.WriteLine(txtSwirl.Text)           ' swirl
                    outWriter.WriteLine(txtTumble.Text)           ' tumble
                    ' The Boolean is written as True or False, which the loader turns back into a
                    ' Boolean by assigning the line to the check box.
                    outWriter.WriteLine(chkManualCCFM.Checked)   ' manual ccfm checked
                    outWriter.WriteLine(txtCCFM.Text)    ' corrected ccfm
                    outWriter.WriteLine(txtPressure1.Text)       ' Pressure 1
                    outWriter.WriteLine(txtPressure2.Text)       ' Pressure 2
                    outWriter.WriteLine(txtPressure3.Text)       ' Pressure 3
                    outWriter.WriteLine(txtPressure4.Text)       ' Pressure 4
                    outWriter.WriteLine(txtPressure5.Text)       ' Pressure 5
                    outWriter.WriteLine(txtPressure6.Text)       ' Pressure 6
                    outWriter.WriteLine(txtPressure7.Text)       ' Pressure 7
                    outWriter.WriteLine(txtPressure8.Text)       ' Pressure 8
                    ' The eight R pressures are written only for the third and later valve types,
                    ' so the file has 23 or 31 lines before the notes. Only pressures are stored,
                    ' because assigning them on load recomputes CFM, velocity and averages.
                    If cmbIntExt.SelectedIndex > 1 Then
                        outWriter.WriteLine(txtPressureR1.Text)       ' Pressure 1
                        outWriter.WriteLine(txtPressureR2.Text)       ' Pressure 2
                        outWriter.WriteLine(txtPressureR3.Text)       ' Pressure 3
                        outWriter.WriteLine(txtPressureR4.Text)       ' Pressure 4
                        outWriter.WriteLine(txtPressureR5.Text)       ' Pressure 5
                        outWriter.WriteLine(txtPressureR6.Text)       ' Pressure 6
                        outWriter.WriteLine(txtPressureR7.Text)       ' Pressure 7
                        outWriter.WriteLine(txtPressureR8.Text)       ' Pressure 8
                    End If
                    ' Notes may span several lines; the loader treats everything up to the end
                    ' marker as notes, so the marker line closes the record.
                    outWriter.WriteLine(txtNotes.Text)           ' Notes
                    outWriter.WriteLine("PDV-END-NOTES")         ' end marker
                    outWriter.Close()
                    ' Refreshes the file list so the new name appears, then clears the unsaved
                    ' flag; ok is True here, so the loop ends.
                    populateAllFiles()
                    setUnsaved(False)
                End If
            End If
        End While
    End Sub

    ''' <summary>
    ''' Recomputes all sixteen rows, passing reCalc only on the eighth row of each set, so averages
    ''' and pictures refresh twice instead of sixteen times. The R rows are recomputed whatever the
    ''' valve type; only the averaging step looks at cmbIntExt.
    ''' </summary>
    Private Sub recalculateWholeTable()
        recalculateTable(txtPressure1, txtCFM1, txtVelocity1, False)
        recalculateTable(txtPressure2, txtCFM2, txtVelocity2, False)
        recalculateTable(txtPressure3, txtCFM3, txtVelocity3, False)
        recalculateTable(txtPressure4, txtCFM4, txtVelocity4, False)
        recalculateTable(txtPressure5, txtCFM5, txtVelocity5, False)
        recalculateTable(txtPressure6, txtCFM6, txtVelocity6, False)
        recalculateTable(txtPressure7, txtCFM7, txtVelocity7, False)
        recalculateTable(txtPressure8, txtCFM8, txtVelocity8, True)
        recalculateTable(txtPressureR1, txtCFMR1, txtVelocityR1, False)
        recalculateTable(txtPressureR2, txtCFMR2, txtVelocityR2, False)
        recalculateTable(txtPressureR3, txtCFMR3, txtVelocityR3, False)
        recalculateTable(txtPressureR4, txtCFMR4, txtVelocityR4, False)
        recalculateTable(txtPressureR5, txtCFMR5, txtVelocityR5, False)
        recalculateTable(txtPressureR6, txtCFMR6, txtVelocityR6, False)
        recalculateTable(txtPressureR7, txtCFMR7, txtVelocityR7, False)
        recalculateTable(txtPressureR8, txtCFMR8, txtVelocityR8, True)
    End Sub

#Region "Recalculate when changed"
    ''' <summary>
    ''' Each pressure box recomputes just its own row, then the averages and pictures.
    ''' </summary>
    Private Sub txtPressure1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure1.TextChanged
        recalculateTable(txtPressure1, txtCFM1, txtVelocity1, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure2.TextChanged
        recalculateTable(txtPressure2, txtCFM2, txtVelocity2, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure3.TextChanged
        recalculateTable(txtPressure3, txtCFM3, txtVelocity3, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure4.TextChanged
        recalculateTable(txtPressure4, txtCFM4, txtVelocity4, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure5.TextChanged
        recalculateTable(txtPressure5, txtCFM5, txtVelocity5, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure6.TextChanged
        recalculateTable(txtPressure6, txtCFM6, txtVelocity6, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure7.TextChanged
        recalculateTable(txtPressure7, txtCFM7, txtVelocity7, True)
        setUnsaved(True)
    End Sub
    Private Sub txtPressure8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressure8.TextChanged
        recalculateTable(txtPressure8, txtCFM8, txtVelocity8, True)
        setUnsaved(True)
    End Sub
    ''' <summary>
    ''' Flow pressure enters every row's CFM but not the corrected CFM, so this recalculates the
    ''' table without calling calculateCCFM.
    ''' </summary>
    Private Sub txtFlowPressure_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFlowPressure.TextChanged
        recalculateWholeTable()
        setUnsaved(True)
    End Sub
    ''' <summary>
    ''' The correction is added into the corrected CFM, so it goes through calculateCCFM like port
    ''' percent and range.
    ''' </summary>
    Private Sub txtCorrection_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCorrection.TextChanged
        calculateCCFM()
        setUnsaved(True)
    End Sub
    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Switching tabs repaints the picture boxes, unless a file load has painting turned off.
    ''' </summary>
    Private Sub tabCFMVel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabCFMVel.SelectedIndexChanged
        If allowPaint Then
            updateWheel()
        End If
    End Sub


#End Region

    ''' <summary>
    ''' Loads the selected flow. With unsaved edits the user may save first: declining discards the
    ''' edits, while choosing Yes and then cancelling the name prompt leaves unsavedChanges True, so
    ''' the load is skipped.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Dim filename As String
        Dim file As String

        If ListBox1.SelectedIndex <> -1 Then
            ' The list holds names without the .pd2 extension, which is added back here to form
            ' the path.
            filename = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\PDVData\" + ListBox1.Items(ListBox1.SelectedIndex) + ".pd2"
            file = ListBox1.Items(ListBox1.SelectedIndex)
            If unsavedChanges Then
                If MsgBox("Do you want to save this flow before loading " & file & "?", MsgBoxStyle.YesNo, "Load File") = MsgBoxResult.Yes Then
                    doSave()
                Else
                    unsavedChanges = False
                End If
            End If

            If unsavedChanges = False Then
                ' The reader throws if the file cannot be found.
                Dim inReader As New System.IO.StreamReader(filename)

                ' check version number of this file
                If inReader.ReadLine() <> "V2.01" Then
                    MsgBox("This file was not saved by this version of the program, and can not be read")
                    inReader.Close()
                Else
                    Me.Cursor = Cursors.WaitCursor
                    ' Turning allowPaint off stops each field assignment below from repainting the
                    ' pictures; recalculations and averages still run through the TextChanged
                    ' handlers.
                    allowPaint = False

                    Dim valveType As String
                    valveType = inReader.ReadLine()                  ' valve type
                    ' Files with the names "Intake" and "Exhaust" are mapped to the current list
                    ' entries so that setting cmbIntExt.Text selects an item.
                    If valveType = "Intake" Then valveType = "Single Intake"
                    If valveType = "Exhaust" Then valveType = "Single Exhaust"
                    ' The combo must be set before the pressures, because its SelectedIndex
                    ' decides whether eight more pressure lines follow.
                    cmbIntExt.Text = valveType
                    txtPortNo.Text = inReader.ReadLine()             ' port number
                    txtValveDia.Text = inReader.ReadLine()           ' valve diameter
                    txtStemDia.Text = inReader.ReadLine()            ' stem diameter
                    txtLift.Text = inReader.ReadLine()               ' valve lift
                    txtBasePercent.Text = inReader.ReadLine()        ' base percent
                    ' Each of these assignments raises the field's TextChanged handler, so the
                    ' corrected CFM is recomputed as the correction, port percent and range
                    ' arrive, and the table as the flow pressure arrives.
                    txtCorrection.Text = inReader.ReadLine()         ' CCFM correction
                    txtFlowPressure.Text = inReader.ReadLine()       ' flow pressure
                    txtPortPercent.Text = inReader.ReadLine()        ' Port percent
                    txtRange.Text = inReader.ReadLine()              ' Range
                    txtSwirl.Text = inReader.ReadLine()              ' Swirl
                    txtTumble.Text = inReader.ReadLine()              ' Tumble
                    ' The True or False line is converted implicitly to a Boolean. When the value
                    ' changes, chkManualCCFM_CheckedChanged runs: it enables or disables the
                    ' inputs to match and, for False, recomputes the corrected CFM.
                    chkManualCCFM.Checked = inReader.ReadLine()      ' manual CCFM checked
                    ' The stored corrected CFM is assigned after all its inputs, so the saved
                    ' value, manual or computed, replaces anything calculateCCFM produced during
                    ' the load.
                    txtCCFM.Text = inReader.ReadLine()  ' corrected CCFM
                    ' Each pressure assignment recomputes its row against that corrected CFM.
                    txtPressure1.Text = inReader.ReadLine()          ' pressure 1
                    txtPressure2.Text = inReader.ReadLine()          ' pressure 2
                    txtPressure3.Text = inReader.ReadLine()          ' pressure 3
                    txtPressure4.Text = inReader.ReadLine()          ' pressure 4
                    txtPressure5.Text = inReader.ReadLine()          ' pressure 5
                    txtPressure6.Text = inReader.ReadLine()          ' pressure 6
                    txtPressure7.Text = inReader.ReadLine()          ' pressure 7
                    txtPressure8.Text = inReader.ReadLine()          ' pressure 8
                    If cmbIntExt.SelectedIndex > 1 Then
                        txtPressureR1.Text = inReader.ReadLine()          ' pressure 1
                        txtPressureR2.Text = inReader.ReadLine()          ' pressure 2
                        txtPressureR3.Text = inReader.ReadLine()          ' pressure 3
                        txtPressureR4.Text = inReader.ReadLine()          ' pressure 4
                        txtPressureR5.Text = inReader.ReadLine()          ' pressure 5
                        txtPressureR6.Text = inReader.ReadLine()          ' pressure 6
                        txtPressureR7.Text = inReader.ReadLine()          ' pressure 7
                        txtPressureR8.Text = inReader.ReadLine()          ' pressure 8
                    End If
                    txtNotes.Text = ""                                ' (notes are read in below)

                    ' Appends lines to the notes, joined with CRLF, until the end marker or the
                    ' end of the file; the marker itself is not added.
                    Dim inputString As String = ""
                    Do While Not (inputString = "PDV-END-NOTES" Or inReader.EndOfStream)
                        inputString = inReader.ReadLine
                        If inputString <> "PDV-END-NOTES" Then
                            If Len(txtNotes.Text) > 0 Then
                                txtNotes.Text = txtNotes.Text & vbCrLf
                            End If
                            txtNotes.Text = txtNotes.Text & inputString
                        End If
                    Loop
                    inReader.Close()
                    ' Every field assignment above marked the flow unsaved, so the flag is cleared
                    ' only after everything is read; painting is then turned back on and the
                    ' pictures drawn once.
                    unsavedChanges = False
                    allowPaint = True
                    updateWheel()
                    Me.Cursor = Cursors.Default
                End If
            End If

            ' Focus returns to the list whether the file loaded, was refused or the load was
            ' abandoned.
            ListBox1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected flow's file after confirmation and reloads the list; the form's fields
    ''' keep their current values.
    ''' </summary>
    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim thisFile As String
        If ListBox1.SelectedIndex > -1 Then
            thisFile = ListBox1.Items(ListBox1.SelectedIndex)
            If MsgBox("Are you sure you want to delete " & thisFile & "?", MsgBoxStyle.YesNo, "Delete data file") = MsgBoxResult.Yes Then
                ' Kill raises an error if the file does not exist.
                Kill(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\PDVData\" & thisFile & ".pd2")
                populateAllFiles()
            End If
        End If
    End Sub

    ''' <summary>
    ''' These fields are stored in the file but enter no calculation, so edits to them only mark the
    ''' flow unsaved.
    ''' </summary>
    Private Sub txtPortNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPortNo.TextChanged
        setUnsaved(True)
    End Sub

    Private Sub txtBasePercent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBasePercent.TextChanged
        setUnsaved(True)
    End Sub

    Private Sub txtSwirl_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSwirl.TextChanged
        setUnsaved(True)
    End Sub

    Private Sub txtTumble_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTumble.TextChanged
        setUnsaved(True)
    End Sub

    Private Sub txtNotes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.TextChanged
        setUnsaved(True)
    End Sub

    ''' <summary>
    ''' Switching file tabs reloads the file list.
    ''' </summary>
    Private Sub FileTabs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileTabs.SelectedIndexChanged
        populateAllFiles()
    End Sub

    Private Sub txtCCFMDiv8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCFMDiv8.Click

    End Sub

    Private Sub txtValidAvgCFM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValidAvgCFM.Click

    End Sub

    Private Sub txtValidDiff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValidDiff.Click

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Only records the flag; the load and clear handlers read unsavedChanges to decide whether to
    ''' prompt.
    ''' </summary>
    Private Sub setUnsaved(ByVal newValue As Boolean)
        unsavedChanges = newValue
    End Sub

    ''' <summary>
    ''' Keeps the per-row figure in step with the corrected CFM, whether it was typed in manual mode
    ''' or written by calculateCCFM, then recalculates every row.
    ''' </summary>
    Private Sub txtCCFM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCCFM.TextChanged
        txtCCFMDiv8.Text = Str(round2Digits(Val(txtCCFM.Text) / 8))
        unsavedChanges = True
        recalculateWholeTable()
    End Sub

    ''' <summary>
    ''' Manual mode makes the corrected CFM editable and locks flow pressure, port percent, range
    ''' and correction. Leaving manual mode unlocks them and recomputes the corrected CFM from them,
    ''' replacing any typed value.
    ''' </summary>
    Private Sub chkManualCCFM_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkManualCCFM.CheckedChanged
        unsavedChanges = True
        If chkManualCCFM.Checked Then
            txtFlowPressure.Enabled = False
            txtPortPercent.Enabled = False
            txtRange.Enabled = False
            txtCorrection.Enabled = False
            txtCCFM.Enabled = True
        Else
            txtFlowPressure.Enabled = True
            txtPortPercent.Enabled = True
            txtRange.Enabled = True
            txtCorrection.Enabled = True
            txtCCFM.Enabled = False

            calculateCCFM()
        End If
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click

    End Sub

    ''' <summary>
    ''' The R pressure boxes follow the same pattern as the main rows, for the second valve set.
    ''' </summary>
    Private Sub txtPressureR1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR1.TextChanged
        recalculateTable(txtPressureR1, txtCFMR1, txtVelocityR1, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR2.TextChanged
        recalculateTable(txtPressureR2, txtCFMR2, txtVelocityR2, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR3.TextChanged
        recalculateTable(txtPressureR3, txtCFMR3, txtVelocityR3, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR4.TextChanged
        recalculateTable(txtPressureR4, txtCFMR4, txtVelocityR4, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR5.TextChanged
        recalculateTable(txtPressureR5, txtCFMR5, txtVelocityR5, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR6.TextChanged
        recalculateTable(txtPressureR6, txtCFMR6, txtVelocityR6, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR7.TextChanged
        recalculateTable(txtPressureR7, txtCFMR7, txtVelocityR7, True)
        setUnsaved(True)
    End Sub

    Private Sub txtPressureR8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressureR8.TextChanged
        recalculateTable(txtPressureR8, txtCFMR8, txtVelocityR8, True)
        setUnsaved(True)
    End Sub

    Private Sub lblValidL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblValidL.Click

    End Sub

    Private Sub Label30_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Every change to the filter text reloads the file list.
    ''' </summary>
    Private Sub txtFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilter.TextChanged
        populateAllFiles()

        ' Typing this exact text writes "unlicensed" into Licence.dat in the data folder, and End
        ' then terminates the application.
        If txtFilter.Text = "!!UNLICENSE!!" Then
            Dim outWriter As System.IO.StreamWriter = System.IO.File.CreateText(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "\PDVData\Licence.dat")
            outWriter.WriteLine("unlicensed")
            outWriter.Close()
            MsgBox("Unlicensed!")
            End
        End If
    End Sub

    ''' <summary>
    ''' Follows the same save-first rule as loading: the form is cleared only when unsavedChanges is
    ''' False after the prompt.
    ''' </summary>
    Private Sub clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear.Click
        'set unsaved changes appropriate
        ' put a check in to verify if the user wants to save the unsaved changes before clearing
        If unsavedChanges = True Then
            If MsgBox("Do you want to save this flow before clearing the form?", MsgBoxStyle.YesNo, "Clear Form") = MsgBoxResult.Yes Then
                doSave()
            Else
                unsavedChanges = False
            End If
        End If
        ' Clearing raises the fields' TextChanged handlers, which mark the flow unsaved again, so
        ' the flag is reset after the fields are emptied.
        If unsavedChanges = False Then

            'clear all the fields
            txtValveDia.Text = ""
            txtStemDia.Text = ""
            txtLift.Text = ""
            txtSwirl.Text = ""
            txtTumble.Text = ""
            txtPortNo.Text = ""
            txtBasePercent.Text = ""
            txtCorrection.Text = ""
            ' Flow pressure is reset to 28 rather than blank; every other input listed here is
            ' emptied.
            txtFlowPressure.Text = "28"
            txtPortPercent.Text = ""
            txtRange.Text = ""
            txtCCFM.Text = ""
            txtPressure1.Text = ""
            txtPressure2.Text = ""
            txtPressure3.Text = ""
            txtPressure4.Text = ""
            txtPressure5.Text = ""
            txtPressure6.Text = ""
            txtPressure7.Text = ""
            txtPressure8.Text = ""
            txtPressureR1.Text = ""
            txtPressureR2.Text = ""
            txtPressureR3.Text = ""
            txtPressureR4.Text = ""
            txtPressureR5.Text = ""
            txtPressureR6.Text = ""
            txtPressureR7.Text = ""
            txtPressureR8.Text = ""
            txtNotes.Text = ""
            txtPressureAvg.Text = "0"
            txtPressureAvgR.Text = "0"

            'focus where the user wants to begin typing
            txtPortNo.Focus()

            'set no unsaved changes
            unsavedChanges = False
        End If

    End Sub

    Private Sub Label31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label31.Click

    End Sub

    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click

    End Sub

    'clear filter
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Emptying the filter raises txtFilter_TextChanged, which reloads the full list.
        txtFilter.Text = ""
    End Sub

End Class
