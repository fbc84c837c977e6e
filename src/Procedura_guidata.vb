' Declares the fields of the Procedura_guidata form. It has a few private settings values, a
' public ini file path, a group of variables for the automatic search, a firmware value, the
' components container and the WithEvents references to its labels, buttons, combo boxes, numeric
' inputs, picture boxes, group boxes and tab pages. Each control field is declared WithEvents, so
' Handles clauses on these fields follow the field: assigning a new control to one moves its event
' handlers to that control. The DesignerGenerated attribute marks the class as designer-managed
' for the Visual Basic compiler.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Procedura_guidata

#Region "Variabili"

    ''' <summary>
    ''' A Dim at class level is Private, so only code inside this partial class can read or change
    ''' this String, which is Nothing until assigned.
    ''' </summary>
    Dim cult As String
    ''' <summary>
    ''' An Integer field starts at 0, so before any assignment the form reports mode 0.
    ''' </summary>
    Dim mode As Integer 'defines which mode the system is using
    ''' <summary>
    ''' A Boolean field starts as False, so the configuration test counts as not done until code
    ''' sets it.
    ''' </summary>
    Dim flag_test_configurazione As Boolean

    ''' <summary>
    ''' Unlike the Dim fields, this path is Public, so code outside the form can set it before the
    ''' form uses it; it is Nothing until then.
    ''' </summary>
    Public inifile As String

#Region "variabili per Ricerca Automatica"

    'variabili per Ricerca Automatica
    Dim ricautComs() As String
    ''' <summary>
    ''' These Integer fields, like the ricautComs array, start at 0 (the array starts as Nothing).
    ''' Because they are fields, not locals, they keep their last values between calls, so a stopped
    ''' and restarted search sees whatever was stored last.
    ''' </summary>
    Dim ricautIndCom As Integer
    Dim ricautBaud As Integer
    Dim ricautParity As Integer
    Dim ricautAddr As Integer

#End Region 'Ricerca Automatica

    'variabili per Ricerca e salvataggio "sezione cfg"
    'variabili per Ricerca e salvataggio "sezione cfg"

#End Region

#Region "KEY CONFIGURATION MODBUS"

    'variabili per Ricerca e salvataggio "sezione modbus"

#End Region

    'variabili per il ReadALL

    'variable for offline conf

    'firmware version
    Dim fw As Integer

    ''' <summary>
    ''' Container for the form's non-visual components; it is Private, so only this class can add to
    ''' it or dispose it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The four switch-address labels are declared out of numeric order; declaration order has no
    ''' effect on layout or behaviour.
    ''' </summary>
    Friend WithEvents labelSwitchAddr4 As System.Windows.Forms.Label
    Friend WithEvents labelSwitchAddr1 As System.Windows.Forms.Label
    Friend WithEvents labelSwitchAddr3 As System.Windows.Forms.Label
    Friend WithEvents labelSwitchAddr2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being WithEvents, a Handles Btn_InviaCfg.Click clause is bound to whatever Button this field
    ''' holds at the time.
    ''' </summary>
    Friend WithEvents Btn_InviaCfg As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents ButtonTornaMenuCfg As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents btnSaveCfgFile As System.Windows.Forms.Button
    ''' <summary>
    ''' DratefenTabPage is a custom page type, so these fields expose its members in addition to
    ''' those of a plain tab page.
    ''' </summary>
    Friend WithEvents TabPage4 As DratefenTabPage
    Friend WithEvents TabPage3 As DratefenTabPage
    Friend WithEvents TabPage2 As DratefenTabPage
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxINType As System.Windows.Forms.ComboBox
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents TabPage31 As DratefenTabPage
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    ''' <summary>
    ''' The stop button and progress bar are separate controls; neither changes the other unless
    ''' code links them.
    ''' </summary>
    Friend WithEvents btnStopRicAut As System.Windows.Forms.Button
    Friend WithEvents pBarRicercaAut As System.Windows.Forms.ProgressBar
    Friend WithEvents TabPage30 As DratefenTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents btnRicercaMan As System.Windows.Forms.Button
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' btnOffline, btnRicercaAut and btnRicercaMan are three independent buttons, each with its own
    ''' Click event.
    ''' </summary>
    Friend WithEvents btnOffline As System.Windows.Forms.Button
    Friend WithEvents btnRicercaAut As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage35 As DratefenTabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label_version As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    ''' <summary>
    ''' The tab control is DratefenTabControl. Its pages mix DratefenTabPage and plain TabPage.
    ''' </summary>
    Friend WithEvents Tab As DratefenTabControl
    Friend WithEvents TabPage11 As DratefenTabPage
    ''' <summary>
    ''' Plain TabPage, unlike the DratefenTabPage pages around it.
    ''' </summary>
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Like TabPage12, this is a plain System.Windows.Forms.TabPage, so members that exist only on
    ''' DratefenTabPage cannot be used through it.
    ''' </summary>
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so code that needs an Integer delay must convert it, for
    ''' example CInt(NumericUpDownDelay.Value).
    ''' </summary>
    Friend WithEvents NumericUpDownDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered NumericUpDown and TextBox fields are interleaved here, but each is its own
    ''' control with its own value.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownModbusNewAddr2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex -1 while nothing is selected, so code that reads this
    ''' enable choice must handle -1.
    ''' </summary>
    Friend WithEvents ComboBoxEnableUscitaAnalogica As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' The current group and the voltage group each hold their own start/stop output and input
    ''' fields, so a value set in one group does not appear in the other.
    ''' </summary>
    Friend WithEvents DratefenGroupBoxUscitaAnalogicaCorrente As DratefenGroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label236 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting Value on a NumericUpDown outside its Minimum to Maximum range throws
    ''' ArgumentOutOfRangeException, so start and stop values written from code must lie inside the
    ''' control's range.
    ''' </summary>
    Friend WithEvents NumericUpDownStopOutI As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownStartOutI As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownStopInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownStartInput As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxTipoUscita As System.Windows.Forms.ComboBox
    Friend WithEvents DratefenGroupBoxUscitaAnalogicaTensione As DratefenGroupBox
    Friend WithEvents NumericUpDownStopOutV As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownStartOutV As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label239 As System.Windows.Forms.Label
    ''' <summary>
    ''' StartInput2 and StopInput2 are separate from StartInput and StopInput; keeping the two
    ''' groups in step needs explicit code.
    ''' </summary>
    Friend WithEvents NumericUpDownStopInput2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownStartInput2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Label251 As System.Windows.Forms.Label
    Friend WithEvents Label252 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' This group and DratefenGroupBoxDipSW4cfgcompletataZnew are separate controls. Showing or
    ''' hiding one does not affect the other.
    ''' </summary>
    Friend WithEvents DratefenGroupBoxDipSW4cfgcompletata As DratefenGroupBox
    ''' <summary>
    ''' A PictureBox shows only the Image assigned to it; with none assigned it draws just its
    ''' background.
    ''' </summary>
    Friend WithEvents PictureBoxAnalogOutputOld As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DratefenGroupBox1 As DratefenGroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' The two DIP input-scale pictures are independent controls, so each image and Visible setting
    ''' is set separately.
    ''' </summary>
    Friend WithEvents PictureBoxDip1InputScale As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxDip2InputScale As System.Windows.Forms.PictureBox
    Friend WithEvents LabelUscitaAnalogica As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    ''' <summary>
    ''' DratefenGroupBox7 is the same custom group box type as DratefenGroupBox1 and the
    ''' analog-output groups.
    ''' </summary>
    Friend WithEvents DratefenGroupBox7 As DratefenGroupBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other picture boxes, PictureBox39 is WithEvents, so a Handles clause on its Click
    ''' follows the field.
    ''' </summary>
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox

End Class
