' Draws the airflow wheel for the eight measured locations and handles form load, closing and
' edits to the setup fields. On load, the code checks a per-machine licence key kept in the user's
' local application data folder, lists the saved .pd2 flow files from that folder and builds the
' eight-row grid. paintPictureBox reads the CFM or velocity text boxes, ranks the eight values
' into colour bands and draws them as a ring of pie segments. Changing the intake/exhaust
' selection switches between one full-size wheel and two half-size left/right wheels. Editing the
' valve fields recomputes the curtain area. Most handlers end by calling setUnsaved, whose flag
' FormClosing checks before letting the form close.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Picture box code "

    ''' <summary>
    ''' Selections 0 and 1 show one full-size wheel. Higher selections shrink this box to half size,
    ''' and PictureBox2 then shows the right-hand data beside it.
    ''' </summary>
    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        If cmbIntExt.SelectedIndex < 2 Then
            paintPictureBox(sender, e, 1, 1)
        Else
            paintPictureBox(sender, e, 2, 1)
        End If
    End Sub


    Private Sub PictureBox2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        ' this one always uses 1/2 dataset but can still get scale from here
        paintPictureBox(sender, e, 2, 2)
    End Sub

    ''' <summary>
    ''' scale divides every drawing coordinate, so 1 draws the 425-pixel wheel and 2 the half-size
    ''' one. dataset 1 reads the left (or only) text boxes and dataset 2 reads the R boxes. The open
    ''' tab of tabCFMVel picks CFM or velocity inputs.
    ''' </summary>
    Private Sub paintPictureBox(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs, ByVal scale As Integer, ByVal dataset As Integer)

        ' Nine slots are declared but only indexes 0 to 7 are filled or read. Val turns blank or
        ' non-numeric text into 0.
        Dim locationValue(8) As Double

        If dataset = 1 Then
            ' populate with left or do
            If tabCFMVel.SelectedIndex = 0 Then
                locationValue(0) = Val(txtCFM1.Text)
                locationValue(1) = Val(txtCFM2.Text)
                locationValue(2) = Val(txtCFM3.Text)
                locationValue(3) = Val(txtCFM4.Text)
                locationValue(4) = Val(txtCFM5.Text)
                locationValue(5) = Val(txtCFM6.Text)
                locationValue(6) = Val(txtCFM7.Text)
                locationValue(7) = Val(txtCFM8.Text)
            Else
                ' durrrr just put velocity in also
                locationValue(0) = Val(txtVelocity1.Text)
                locationValue(1) = Val(txtVelocity2.Text)
                locationValue(2) = Val(txtVelocity3.Text)
                locationValue(3) = Val(txtVelocity4.Text)
                locationValue(4) = Val(txtVelocity5.Text)
                locationValue(5) = Val(txtVelocity6.Text)
                locationValue(6) = Val(txtVelocity7.Text)
                locationValue(7) = Val(txtVelocity8.Text)
            End If
        Else
            ' populate with right chart
            If tabCFMVel.SelectedIndex = 0 Then
                locationValue(0) = Val(txtCFMR1.Text)
                locationValue(1) = Val(txtCFMR2.Text)
                locationValue(2) = Val(txtCFMR3.Text)
                locationValue(3) = Val(txtCFMR4.Text)
                locationValue(4) = Val(txtCFMR5.Text)
                locationValue(5) = Val(txtCFMR6.Text)
                locationValue(6) = Val(txtCFMR7.Text)
                locationValue(7) = Val(txtCFMR8.Text)
            Else
                ' durrrr just put velocity in also
                locationValue(0) = Val(txtVelocityR1.Text)
                locationValue(1) = Val(txtVelocityR2.Text)
                locationValue(2) = Val(txtVelocityR3.Text)
                locationValue(3) = Val(txtVelocityR4.Text)
                locationValue(4) = Val(txtVelocityR5.Text)
                locationValue(5) = Val(txtVelocityR6.Text)
                locationValue(6) = Val(txtVelocityR7.Text)
                locationValue(7) = Val(txtVelocityR8.Text)
            End If
        End If

        Dim highestVal As Double = -1
        Dim highestLoc As Integer = 0
        ' colLoc holds each location's rank, from 0 (highest) to 7. A location that is never
        ' ranked keeps -1 and is drawn white.
        Dim colLoc(8) As Integer
        Dim colNum As Integer = 0 ' incrementally assigned as highest are found
        Dim arLoop = 0
        Dim assignedLoc = 0
        Dim tiedCount = 0

        ' first assign -1 to all of the locations
        For arLoop = 0 To 7
            colLoc(arLoop) = -1
        Next arLoop

        ' lastLower is the ceiling for the next search. Each round looks only at values strictly
        ' below the lowest value ranked so far.
        Dim lastLower As Double = 9999999999

        ' Ranks are shared within 0.25 of a round's top value, and colNum then skips the ranks
        ' those ties used. Example: 10, 9.9, 8, 8, 5, 0, 0, 0 gives ranks 0, 0, 2, 2, 4, 5, 5, 5,
        ' drawn red, red, yellow, yellow, green, blue, blue, blue.
        While assignedLoc < 8

            tiedCount = 0
            highestVal = -1
            highestLoc = -1

            ' first go round collecting the highest value not yet assigned
            For arLoop = 0 To 7
                ' The strict > keeps the first of several equal values as the round's top. The tie
                ' pass below then takes the other equal values.
                If locationValue(arLoop) > highestVal And locationValue(arLoop) < lastLower Then
                    highestVal = locationValue(arLoop)
                    highestLoc = arLoop
                End If
            Next arLoop

            ' No value was found in the allowed range, which happens when the remaining values are
            ' at or below -1. Forcing assignedLoc to 8 ends the loop and leaves those locations
            ' white.
            If highestLoc = -1 Then
                ' if highest put is -1 then we should be done so jump out
                assignedLoc = 8
            Else
                lastLower = locationValue(highestLoc)
                ' assign this location a colour!
                colLoc(highestLoc) = colNum

                assignedLoc = assignedLoc + 1
                ' then go round collecting anything within x of highestVal and do the same
                For arLoop = 0 To 7
                    If colLoc(arLoop) = -1 Then
                        If locationValue(arLoop) <= highestVal AndAlso locationValue(arLoop) >= (highestVal - 0.25) Then
                            colLoc(arLoop) = colNum
                            assignedLoc = assignedLoc + 1
                            tiedCount = tiedCount + 1
                            ' alter the value if there is an item lower (for next iteration)
                            If locationValue(arLoop) < lastLower Then
                                lastLower = locationValue(arLoop)
                            End If
                        End If
                    End If
                Next arLoop

                ' Tied locations use up ranks, so the next group's colour reflects how many
                ' locations are above it.
                colNum = colNum + 1 + tiedCount

            End If

        End While


        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.HighQuality

        Dim col As Integer
        Dim brushcolour As System.Drawing.Brush

        For col = 0 To 7

            brushcolour = System.Drawing.Brushes.White

            If colLoc(col) = 0 Then brushcolour = System.Drawing.Brushes.Red
            If colLoc(col) = 1 Then brushcolour = System.Drawing.Brushes.Orange
            If colLoc(col) = 2 Then brushcolour = System.Drawing.Brushes.Yellow
            If colLoc(col) = 3 Then brushcolour = System.Drawing.Brushes.Lime
            If colLoc(col) = 4 Then brushcolour = System.Drawing.Brushes.Green
            If colLoc(col) = 5 Then brushcolour = System.Drawing.Brushes.Blue
            If colLoc(col) = 6 Then brushcolour = System.Drawing.Brushes.Purple
            If colLoc(col) = 7 Then brushcolour = System.Drawing.Brushes.Gray

            ' GDI+ measures angles clockwise from the positive x-axis. Segment 0 spans 247.5 to
            ' 292.5 degrees, which centres it at the top, and later locations follow clockwise in
            ' 45-degree steps.
            e.Graphics.FillPie(brushcolour, New Rectangle(10 / scale, 5 / scale, 400 / scale, 400 / scale), 247.5 + (45 * col), 45)

        Next col

        ' A light grey disc covers the inner half of the pie, leaving a coloured ring. The
        ' location numbers are drawn on this disc.
        e.Graphics.FillPie(Brushes.LightGray, New Rectangle(110 / scale, 105 / scale, 200 / scale, 200 / scale), 0, 360)

        ' plot values
        Dim plotLoop As Integer
        Dim angcalc, toplc, leftlc As Double
        Dim textbrush As Brush


        ' Value labels follow the same clockwise-from-top order as the segments. Sine gives the x
        ' offset, and the y offset is subtracted because screen y grows downward.
        For plotLoop = 0 To 7

            angcalc = 45 * plotLoop * (Math.PI / 180)

            leftlc = 170 + Math.Sin(angcalc) * 150
            toplc = 200 - Math.Cos(angcalc) * 150

            textbrush = Brushes.White
            ' Ranks 1 to 3 are the light orange, yellow and lime bands, so they get black text for
            ' contrast.
            If colLoc(plotLoop) >= 1 And colLoc(plotLoop) <= 3 Then
                textbrush = Brushes.Black
            End If

            ' Zero values still get a colour but are left unlabelled.
            If locationValue(plotLoop) > 0 Then
                e.Graphics.DrawString(Str(locationValue(plotLoop)), SystemFonts.CaptionFont, textbrush, CInt(leftlc / scale), CInt(toplc / scale))
            End If

        Next plotLoop

        For plotLoop = 0 To 7

            ' The 2-degree offset and the smaller radius place each location number on the grey
            ' hub, slightly off the segment's centre line. At half scale the radius and position
            ' are pulled in further.
            angcalc = (2 + 45 * plotLoop) * (Math.PI / 180)

            leftlc = 200 + Math.Sin(angcalc) * 90
            toplc = 200 - Math.Cos(angcalc) * 90

            If scale > 1 Then
                leftlc = 200 + Math.Sin(angcalc) * 80 - 5
                toplc = 200 - Math.Cos(angcalc) * 80 - 5
            End If

            e.Graphics.DrawString(Str(plotLoop + 1), SystemFonts.CaptionFont, System.Drawing.Brushes.Gray, CInt(leftlc / scale), CInt(toplc / scale))
        Next plotLoop

        ' draw legend if not half (mini) size
        If scale = 1 Then

            Dim locY As Integer = 400 / scale
            Dim intervalX As Integer = 10 / scale
            e.Graphics.FillRectangle(Brushes.Red, New RectangleF(320, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Orange, New RectangleF(332, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Yellow, New RectangleF(344, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Lime, New RectangleF(356, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Green, New RectangleF(368, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Blue, New RectangleF(380, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Purple, New RectangleF(392, locY, intervalX, intervalX))
            e.Graphics.FillRectangle(Brushes.Gray, New RectangleF(404, locY, intervalX, intervalX))

            e.Graphics.DrawString("Highest - Lowest", SystemFonts.CaptionFont, System.Drawing.Brushes.Gray, CInt(318 / scale), CInt(380 / scale))

        End If

    End Sub

#End Region

#Region " Save Checking "

    ''' <summary>
    ''' The close is cancelled only when the user chose Yes and unsavedChanges is still True after
    ''' doSave returns. Answering No clears the flag so the form closes without saving.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If unsavedChanges = True Then
            If MsgBox("Do you want to save this flow before quitting?", MsgBoxStyle.YesNo, "Quit Program") = MsgBoxResult.Yes Then
                doSave()
            Else
                unsavedChanges = False
            End If
        End If

        If unsavedChanges = True Then
            e.Cancel = True
        End If

    End Sub

#End Region

#Region " Initial Setup and Licence Handling "

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The machine ID shown to the user is the first eight hex characters of a hash of the
        ' serial number. validKey comes from a second hash of that ID, so a key matches only the
        ' machine it was issued for.
        Dim serialNumber As String = getSerialNumber()

        Dim md5Hash As String = md5hex(serialNumber).Substring(0, 8).ToUpper

        Dim validKey As String = md5hex(md5Hash.ToLower.Substring(4) & md5Hash.ToLower.Substring(0, 4)).Substring(3, 8).ToUpper

        Dim storedKey As Object
        Dim filePath As String
        Dim licenceReader As StreamReader
        Dim licenceWriter As StreamWriter
        ' The data folder holds both the licence file and the saved flows, so it is created before
        ' either is used.
        If Not Directory.Exists(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData") Then
            MkDir(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData")
        End If

        ' A placeholder first line is written when the file is missing, so the read below always
        ' finds a line and the comparison fails until a real key is stored.
        If Not File.Exists(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData" & "\Licence.dat") Then
            licenceWriter = File.CreateText(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData" & "\Licence.dat")
            licenceWriter.WriteLine("unlicensed")
            licenceWriter.Close()
        End If

        filePath = Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData" & "\Licence.dat"
        licenceReader = New StreamReader(filePath)
        storedKey = licenceReader.ReadLine
        licenceReader.Close()

        ' Only the file's first line is compared. A mismatch prompts for a key, and the entry is
        ' uppercased because the valid key is uppercase.
        If storedKey <> validKey Then
            Dim enteredkey As String = InputBox("Enter software key: " & "(Machine ID " & md5Hash & ")" & vbNewLine & vbNewLine & "Visit www.northwindflow.example/unlock to obtain your key")
            enteredkey = enteredkey.ToUpper

            If enteredkey = validKey Then
                licenceWriter = File.CreateText(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData" & "\Licence.dat")
                licenceWriter.WriteLine(enteredkey)
                licenceWriter.Close()
                MsgBox("Software successfully licensed. Thank you!")
            Else
                MsgBox("Invalid licence key." & vbNewLine & vbNewLine & "Contact Northwind Flow at www.northwindflow.example if you need assistance")
                End
            End If
        End If

        populateAllFiles()

        ' Setting SelectedIndex can raise cmbIntExt_SelectedIndexChanged, which marks the flow
        ' unsaved. The setUnsaved(False) call at the end resets that, so a fresh start does not
        ' ask to save.
        cmbIntExt.SelectedIndex = 0
        DataGridView1.Rows.Clear()

        Dim dgAddedRow As Integer
        ' Each of the eight rows starts with its location number, a blank text cell and two zeros.
        For dgAddedRow = 1 To 8
            DataGridView1.Rows.Add(dgAddedRow, "", 0, 0)
        Next dgAddedRow

        setUnsaved(False)
    End Sub

    ''' <summary>
    ''' The list is rebuilt from the data folder on every call. Names are kept only if they contain
    ''' the filter text, compared without regard to case.
    ''' </summary>
    Public Sub populateAllFiles()
        ListBox1.Items.Clear()

        ' On the first file tab the list box re-sorts names alphabetically, overriding the
        ' clsCompareFileInfo order. On other tabs that comparer's order is kept.
        If FileTabs.SelectedIndex = 0 Then
            ListBox1.Sorted = True
        Else
            ListBox1.Sorted = False
        End If

        Dim Dir As New DirectoryInfo(Environment.GetFolderPath(System.Environment.SpecialFolder.LocalApplicationData) & "\PDVData")
        Dim FInfo() As FileInfo = Dir.GetFiles("*.pd2")

        Array.Sort(FInfo, New clsCompareFileInfo)

        Dim F As FileInfo
        For Each F In FInfo
            If F.Name.ToString.ToUpper.Contains(txtFilter.Text.ToUpper) Then
                ' Mid drops the last four characters, the ".pd2" extension, so the list shows bare
                ' flow names.
                ListBox1.Items.Add(Mid(F.Name.ToString, 1, Len(F.Name.ToString) - 4))
            End If
        Next

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DataGridView1.Rows.Add(0, 1, 2, 3, 4)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Cells As DataGridViewCellCollection = DataGridView1.Rows(0).Cells
        MsgBox(Cells(0).Value)
    End Sub

#End Region

#Region " User Changes Handling "

    ''' <summary>
    ''' Indexes 0 and 1 give the single-wheel layout with plain location labels. Higher indexes
    ''' halve the wheel, show PictureBox2 and the right-hand panel, relabel the rows as Left, and
    ''' narrow the left result boxes to make room for the right ones.
    ''' </summary>
    Private Sub cmbIntExt_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbIntExt.SelectedIndexChanged

        txtPortNo.Focus()

        If cmbIntExt.SelectedIndex < 2 Then

            PictureBox1.Width = 425
            PictureBox1.Height = 425
            PictureBox2.Visible = False
            notesHeading.Top = (454 + 8)
            txtNotes.Top = (472 + 8)

            rightData.Visible = False
            loclabel1.Text = "Location 1"
            loclabel2.Text = "Location 2"
            loclabel3.Text = "Location 3"
            loclabel4.Text = "Location 4"
            loclabel5.Text = "Location 5"
            loclabel6.Text = "Location 6"
            loclabel7.Text = "Location 7"
            loclabel8.Text = "Location 8"

            txtCCFMDiv8.Left = 97
            txtCCFMDiv8.Width = 78
            txtValidAvgCFM.Left = 97
            txtValidAvgCFM.Width = 78
            txtValidDiff.Left = 97
            txtValidDiff.Width = 78
            txtValidAvgCFMR.Visible = False
            txtValidDiffR.Visible = False
            lblValidL.Visible = False
            lblValidR.Visible = False

            Label16.Top = 34 + 8
            txtCCFMDiv8.Top = 31 + 8
        Else
            PictureBox1.Width = 213
            PictureBox1.Height = 213
            PictureBox2.Visible = True
            notesHeading.Top = 251 + 8
            txtNotes.Top = 269 + 8

            rightData.Visible = True
            rightData.Visible = True
            loclabel1.Text = "Left 1"
            loclabel2.Text = "Left 2"
            loclabel3.Text = "Left 3"
            loclabel4.Text = "Left 4"
            loclabel5.Text = "Left 5"
            loclabel6.Text = "Left 6"
            loclabel7.Text = "Left 7"
            loclabel8.Text = "Left 8"

            txtCCFMDiv8.Left = 65
            txtCCFMDiv8.Width = 110
            txtValidAvgCFM.Left = 65
            txtValidAvgCFM.Width = 52
            txtValidDiff.Left = 65
            txtValidDiff.Width = 52
            txtCCFMDiv8R.Visible = True
            txtValidAvgCFMR.Visible = True
            txtValidDiffR.Visible = True
            Label16.Top = 24
            txtCCFMDiv8.Top = 21
            lblValidL.Visible = True
            lblValidR.Visible = True
        End If

        ' The wheels are redrawn for the new layout, and the layout change itself counts as an
        ' unsaved edit.
        updateWheel()
        setUnsaved(True)

    End Sub


    Private Sub txtValveDia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValveDia.TextChanged
        calculateValveArea()
        setUnsaved(True)
    End Sub

    ''' <summary>
    ''' Area is the curtain of a fully open valve: circumference times lift. For example, diameter
    ''' 30 and lift 10 give 942.477..., which is stored as 942.478.
    ''' </summary>
    Private Sub calculateValveArea()
        Dim valveDia As Double
        Dim valveLift As Double
        Dim valveArea As Double

        valveDia = Val(txtValveDia.Text)
        valveLift = Val(txtLift.Text)

        ' this formula calculates maximum area of a valve curtain (assuming completely flat and completely open)
        valveArea = (valveDia * Math.PI) * valveLift

        ' this rounds to 3dp (so 48.54433333573333 would be shortened to 48.544)
        valveArea = round3Digits(valveArea)

        ' Str puts a leading space before positive numbers, so the box shows " 942.478" rather
        ' than "942.478".
        txtValveArea.Text = Str(valveArea)

        ' recalculate the table where CFM adjusted so it maxes at highest CFM
        recalculateWholeTable()

    End Sub

    ''' <summary>
    ''' The stem diameter does not appear in the area formula. This handler still recomputes the
    ''' area and the whole table, and marks the flow unsaved.
    ''' </summary>
    Private Sub txtStemDia_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStemDia.TextChanged
        calculateValveArea()
        setUnsaved(True)
    End Sub


    Private Sub txtLift_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLift.TextChanged
        calculateValveArea()
        setUnsaved(True)
    End Sub

#End Region

End Class
