' Declares the controls and two shared flags of a Windows Forms window for entering valve, port,
' lift and pressure figures and showing flow and velocity results for up to eight locations on a
' left and a right side. Inputs sit mostly in TextBox fields, and results sit in Label fields even
' where the name starts with txt. The constructor must create the controls before anything touches
' these fields. Dispose releases the component container and then always runs the base form's
' cleanup.
Imports System.Drawing.Printing
Imports System.Management


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The WithEvents fields stay Nothing until the constructor builds the controls, so event
    ''' handlers and other members must not read them earlier.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The stem and valve diameters are free-text TextBoxes, so any code that reads them as numbers
    ''' must handle blank or non-numeric input itself.
    ''' </summary>
    Friend WithEvents txtStemDia As System.Windows.Forms.TextBox
    Friend WithEvents txtValveDia As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPortNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtLift As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The correction and base-percent inputs are free text as well.
    ''' </summary>
    Friend WithEvents txtCorrection As System.Windows.Forms.TextBox
    Friend WithEvents txtBasePercent As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtRange As System.Windows.Forms.TextBox
    Friend WithEvents txtPortPercent As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The flow pressure is free text, like the other inputs.
    ''' </summary>
    Friend WithEvents txtFlowPressure As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Swirl and tumble are editable TextBoxes in their own group, not computed Labels.
    ''' </summary>
    Friend WithEvents txtTumble As System.Windows.Forms.TextBox
    Friend WithEvents txtSwirl As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' DataGridView1 shows its data through the four text columns declared next.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' Inside Form1 the name Location means this grid column and hides the inherited Form.Location
    ''' property, so code that needs the window position must use MyBase.Location.
    ''' </summary>
    Friend WithEvents Location As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Pressure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CFM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Velocity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox, so its selected item or text sets the choice rather than typed free text.
    ''' </summary>
    Friend WithEvents cmbIntExt As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' FileTabs is a separate TabControl from tabCFMVel, so a tab index means something different
    ''' in each.
    ''' </summary>
    Friend WithEvents FileTabs As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The file list box is paired with txtFilter and the clear button further down.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents notesHeading As System.Windows.Forms.Label
    ''' <summary>
    ''' Although named like a text box, the valve area is a Label, so users cannot edit it and it
    ''' only shows a value code writes to it.
    ''' </summary>
    Friend WithEvents txtValveArea As System.Windows.Forms.Label
    Friend WithEvents txtCCFMDiv8 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    ''' <summary>
    ''' The validity difference and average CFM for the left side are also display-only Labels.
    ''' </summary>
    Friend WithEvents txtValidDiff As System.Windows.Forms.Label
    Friend WithEvents txtValidAvgCFM As System.Windows.Forms.Label
    ''' <summary>
    ''' A Panel that groups the left-side location controls, so hiding or moving it affects them all
    ''' at once.
    ''' </summary>
    Friend WithEvents leftPort As System.Windows.Forms.Panel

    ''' <summary>
    ''' Pressures for locations 6 to 8 are declared here and those for 1 to 5 further down; together
    ''' they form the eight editable left-side inputs.
    ''' </summary>
    Friend WithEvents txtPressure8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureAvg As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    ''' <summary>
    ''' The eight location captions are Labels numbered to match the pressure, CFM and velocity
    ''' fields of the same index.
    ''' </summary>
    Friend WithEvents loclabel8 As System.Windows.Forms.Label
    Friend WithEvents loclabel7 As System.Windows.Forms.Label
    Friend WithEvents loclabel6 As System.Windows.Forms.Label
    Friend WithEvents loclabel5 As System.Windows.Forms.Label
    Friend WithEvents loclabel4 As System.Windows.Forms.Label
    Friend WithEvents loclabel3 As System.Windows.Forms.Label
    Friend WithEvents loclabel2 As System.Windows.Forms.Label
    Friend WithEvents loclabel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The velocity results for locations 1 to 8 and their average are Labels, so they are outputs
    ''' only.
    ''' </summary>
    Friend WithEvents txtVelocityAvg As System.Windows.Forms.Label
    Friend WithEvents txtVelocity8 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity7 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity6 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity5 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity4 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity3 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity2 As System.Windows.Forms.Label
    Friend WithEvents txtVelocity1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The CFM results and their average are likewise Labels, indexed 1 to 8.
    ''' </summary>
    Friend WithEvents txtCFMAvg As System.Windows.Forms.Label
    Friend WithEvents txtCFM8 As System.Windows.Forms.Label
    Friend WithEvents txtCFM7 As System.Windows.Forms.Label
    Friend WithEvents txtCFM6 As System.Windows.Forms.Label
    Friend WithEvents txtCFM5 As System.Windows.Forms.Label
    Friend WithEvents txtCFM4 As System.Windows.Forms.Label
    Friend WithEvents txtCFM3 As System.Windows.Forms.Label
    Friend WithEvents txtCFM2 As System.Windows.Forms.Label
    Friend WithEvents txtCFM1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPressure5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressure1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents tabCFMVel As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' txtCCFM is editable, and the chkManualCCFM check box beside it lets a typed value be chosen
    ''' in place of a derived one.
    ''' </summary>
    Friend WithEvents txtCCFM As System.Windows.Forms.TextBox
    Friend WithEvents chkManualCCFM As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The right-side panel matches leftPort, and its fields carry an R suffix that mirrors each
    ''' left-side field of the same number.
    ''' </summary>
    Friend WithEvents rightData As System.Windows.Forms.Panel

    Friend WithEvents txtPressureR8 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The right-side pressure average is a Label, as on the left.
    ''' </summary>
    Friend WithEvents txtPressureAvgR As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' The right-side velocity and CFM outputs mirror the left-side Labels of the same index.
    ''' </summary>
    Friend WithEvents txtVelocityAvgR As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR8 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR7 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR6 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR5 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR4 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR3 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR2 As System.Windows.Forms.Label
    Friend WithEvents txtVelocityR1 As System.Windows.Forms.Label
    Friend WithEvents txtCFMAvgR As System.Windows.Forms.Label
    Friend WithEvents txtCFMR8 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR7 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR6 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR5 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR4 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR3 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR2 As System.Windows.Forms.Label
    Friend WithEvents txtCFMR1 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' The right-side pressures for locations 1 to 5 complete the eight right-side inputs.
    ''' </summary>
    Friend WithEvents txtPressureR5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPressureR1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' lblValidL and lblValidR are the validity indicators for the left and right sides.
    ''' </summary>
    Friend WithEvents lblValidL As System.Windows.Forms.Label
    Friend WithEvents txtValidDiffR As System.Windows.Forms.Label
    Friend WithEvents txtValidAvgCFMR As System.Windows.Forms.Label
    Friend WithEvents txtCCFMDiv8R As System.Windows.Forms.Label
    Friend WithEvents lblValidR As System.Windows.Forms.Label
    ''' <summary>
    ''' The filter text box and the clear button act on the file list in the same tab.
    ''' </summary>
    Friend WithEvents txtFilter As System.Windows.Forms.TextBox
    Friend WithEvents clear As System.Windows.Forms.Button
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts False for each new form instance, and because it is Public, any code that holds the
    ''' form can read or set it.
    ''' </summary>
    Public unsavedChanges As Boolean = False
    ''' <summary>
    ''' Starts True, and because it is Public, any code that holds the form can switch it.
    ''' </summary>
    Public allowPaint As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run first, because assigning each WithEvents field is what attaches
    ''' the Handles-based event handlers and gives every control a value other than Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's cleanup run even when disposing the container
        ' throws.
        Try
            ' The container is released only on an explicit Dispose call, not from finalization,
            ' and only if it was ever created, because a form with no container-owned components
            ' leaves it Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call disposes the form's window handle and its child controls, and it runs
            ' on both the disposing and the finalizer paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
