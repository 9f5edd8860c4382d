' Declares the designer-managed half of a Windows Forms window: a field for each control it holds,
' plus the disposal override that releases them. Declared with Partial, its fields and the Dispose
' override combine with the form's other parts into one class. The form owns a component container
' and a set of WithEvents control fields, and Dispose tears both down. The two Public string
' fields are the only members that are not controls or the container.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure base disposal still runs if disposing the component container
        ' throws, so the form's own handle and resources are not left behind.
        Try
            ' When disposing is False the call comes from the finalizer, where other managed
            ' objects may already be gone, so the container is touched only on an explicit
            ' Dispose. The IsNot Nothing test covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on both paths. Form's base disposal releases the window handle and disposes the
            ' child controls in its Controls collection, so the fields below need no separate
            ' disposal here.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is WithEvents. Assigning a new instance to one of these fields detaches
    ''' any Handles-clause handlers from the old object and attaches them to the new one. Replacing
    ''' a control by assignment therefore keeps its event wiring, while adding one another way does
    ''' not.
    ''' </summary>
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DisplayUnDocumented As System.Windows.Forms.CheckBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' TabControl1 is declared together with TabPage1 here and TabPage2 further down, so the form's
    ''' controls are split across two tab pages.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' From here the declarations run in repeated groups: a GroupBox, then a Label, an input
    ''' (TextBox or ComboBox) and a Button. The members of a group share a number or a naming theme,
    ''' for example GroupBox18 with Label18, TextStatus and btnTextStatusBar.
    ''' </summary>
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents TextStatus As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents btnTextStatusBar As System.Windows.Forms.Button
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents TextLog As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnTextinLog As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents SoundFile As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnPlaySound As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Message As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnDisplayMessage As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents ReportFile As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnPreviewReport As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The ID selectors in this run (process, action, camera, screen) are ComboBoxes rather than
    ''' TextBoxes, so any value read from them comes from the combo's selection or typed text.
    ''' </summary>
    Friend WithEvents cboProcessID As System.Windows.Forms.ComboBox
    Friend WithEvents btnExecuteProcess As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboActionID As System.Windows.Forms.ComboBox
    Friend WithEvents btnExecuteAction As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboCameraID As System.Windows.Forms.ComboBox
    Friend WithEvents btnPreviewCamera As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cboScreenID As System.Windows.Forms.ComboBox
    Friend WithEvents btnOpenScreen As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The login group pairs txtUser and txtPassword with btnChangeUserLogin. Nothing in this
    ''' declaration masks the password box; any masking comes from how the control is configured.
    ''' </summary>
    Friend WithEvents btnChangeUserLogin As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtUser As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Despite its name, Polling is a GroupBox. It holds the start, stop and status buttons that
    ''' follow, and it is not a flag or a timer.
    ''' </summary>
    Friend WithEvents Polling As System.Windows.Forms.GroupBox
    Friend WithEvents btnStopPolling As System.Windows.Forms.Button
    Friend WithEvents btnStartPolling As System.Windows.Forms.Button
    Friend WithEvents btnIsPolling As System.Windows.Forms.Button
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGetMem As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    ''' <summary>
    ''' cboCTR_M, cboCTR_H and cboCTR_IO each sit in their own group beside a get button (btnGetMem,
    ''' btnGetHardware, btnGetIO), so one selector is read per request.
    ''' </summary>
    Friend WithEvents cboCTR_M As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGetHardware As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cboCTR_H As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents btnGetIO As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents cboCTR_IO As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' dtpFromDate begins a long run of single-value fields (text boxes, labels and check boxes)
    ''' that are not split into group boxes the way the earlier controls are.
    ''' </summary>
    Friend WithEvents dtpFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtCarNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtZip As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtCity As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents txtStreet As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txtPersonnalPhone As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ckSupervisor and the later ck fields are CheckBoxes, so each holds an on/off value rather
    ''' than text.
    ''' </summary>
    Friend WithEvents ckSupervisor As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtLabel4 As System.Windows.Forms.TextBox
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtlabel3 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtLabel2 As System.Windows.Forms.TextBox
    Friend WithEvents txtLift As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents txtParking As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txtPinCode As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtPhoto As System.Windows.Forms.TextBox
    ''' <summary>
    ''' cboMultisite is the only ComboBox in this run of fields; every other input here is a TextBox
    ''' or CheckBox.
    ''' </summary>
    Friend WithEvents cboMultisite As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txtCompany As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txtVisitPurpose As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtPersonVisitLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents txtPersonVisited As System.Windows.Forms.TextBox
    Friend WithEvents ckNeedEscort As System.Windows.Forms.CheckBox
    Friend WithEvents ckResetAPB As System.Windows.Forms.CheckBox
    Friend WithEvents ckNoAccessDuringHolidays As System.Windows.Forms.CheckBox
    Friend WithEvents ckNoAPB As System.Windows.Forms.CheckBox
    Friend WithEvents ckKeepCard As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' cboPersCL, txtBPLayout and txtPersWP are declared together with Label55 to Label57,
    ''' continuing the pattern of a label paired with its input.
    ''' </summary>
    Friend WithEvents cboPersCL As System.Windows.Forms.ComboBox
    Friend WithEvents txtBPLayout As System.Windows.Forms.TextBox
    Friend WithEvents txtPersWP As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label

    ''' <summary>
    ''' localFolder and COMPUTERNAME are plain Public strings, not controls, so they are not
    ''' affected by disposal. They have no initializer, so they read Nothing until something outside
    ''' this declaration assigns them.
    ''' </summary>
    Public localFolder As String
    Public COMPUTERNAME As String

End Class
