''' <summary>
''' Lets the user edit an hourly wage, a bonus value and three time values for each weekday, all of
''' them kept in My.Settings. The constructor builds the controls. InitializeSettings then copies
''' the stored settings into the private fields, and ResetControlValues pushes those fields into the
''' controls, so the fields only carry values between those two steps. OK writes every control
''' straight back to My.Settings and saves it, while Cancel closes without writing. Every close
''' calls einschalten(True) on the form held in oFrm1.
''' </summary>
Public Class Dialog1

    '-----------------------Variablen Deklaration-----------------------------------

    Dim mofr As String
    ''' <summary>
    ''' Each string field mirrors the setting of the same name and one DateTimePicker. The fr, sp
    ''' and pa groups have seven fields each and share the same day prefixes.
    ''' </summary>
    Dim diefr As String
    Dim mifr As String
    Dim dofr As String
    Dim frfr As String
    Dim safr As String
    Dim sofr As String
    Dim mosp As String
    Dim diesp As String
    Dim misp As String
    Dim dosp As String
    Dim frsp As String
    Dim sasp As String
    Dim sosp As String
    Dim mopa As String
    Dim diepa As String
    Dim mipa As String
    Dim dopa As String
    Dim frpa As String
    Dim sapa As String
    Dim sopa As String
    Dim Stdlohn As Integer

    'Variable stdlohn als Integer deklarieren für die My.Settings Stdlohn

    Dim üStdlohn As Integer

    'Variable Uberstunden als Integer deklarieren für die My.Settings üStdlohn

    Friend oFrm1 As Stunden

    '-------------------------------------ENDE-------------------------------------

    '------------------------------------Menüfunktionen-----------------------------

    Public Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        'My.Settings für alle Daten des Dialogs
        With My.Settings
            'nur die Ziffern der Maske als Cent, wie ResetControlValues sie zurückschreibt; leer gibt 0
            .Stdlohn = Val(MaskedTextBox1.MaskedTextProvider.ToString(False, False))
            ' NumericUpDown2 limits the bonus to 0–500; an emptied field gives 0.
            .üStdlohn = Val(NumericUpDown2.Text)
            ' This picker-to-setting mapping must match ResetControlValues exactly. The sa and so
            ' entries use pickers out of numeric order (safr 16, sofr 19, sasp 18, sosp 21, sapa
            ' 17, sopa 20), so a mismatch would store a time under the wrong setting.
            .mofr = DateTimePicker1.Text
            .diefr = DateTimePicker2.Text
            .mifr = DateTimePicker3.Text
            .dofr = DateTimePicker4.Text
            .frfr = DateTimePicker5.Text
            .safr = DateTimePicker16.Text
            .sofr = DateTimePicker19.Text
            .mosp = DateTimePicker6.Text
            .diesp = DateTimePicker7.Text
            .misp = DateTimePicker8.Text
            .dosp = DateTimePicker9.Text
            .frsp = DateTimePicker10.Text
            .sasp = DateTimePicker18.Text
            .sosp = DateTimePicker21.Text
            .mopa = DateTimePicker11.Text
            .diepa = DateTimePicker12.Text
            .mipa = DateTimePicker13.Text
            .dopa = DateTimePicker14.Text
            .frpa = DateTimePicker15.Text
            .sapa = DateTimePicker17.Text
            .sopa = DateTimePicker20.Text
        End With
        ' Save writes the changed user settings to disk now, before the dialog reports OK to its
        ' caller.
        My.Settings.Save()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel leaves My.Settings untouched, so the edited control values are lost with the form.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    'Button einschalten vorher ausschalten wenn Dialog Geöffnet ist
    Private Sub Dialog1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' oFrm1 must be assigned by whoever opens the dialog before it closes. This handler runs
        ' for OK, Cancel and the window's close box alike, and it uses oFrm1 without checking it.
        oFrm1.einschalten(True)
    End Sub

    '-------------------------------------ENDE------------------------------------------

    '------------------------------------Einstellungen in den Settings-----------------

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' update überprüfung um Settings zu aktualisieren
        InitializeSettings()

        ' This must follow InitializeSettings, which fills the fields read here. If it ran
        ' earlier, the controls would get the fields' defaults, Nothing and 0.
        ResetControlValues()
    End Sub

    'Updateüberprüfung der Einstellungen und wert übergabe von Settings an die Variablen

    'Daten werden an die Variablen übergeben
    Private Sub InitializeSettings()
        ' Upgrade imports the user settings of a previous application version. Setting update to
        ' True and saving it keeps this import from repeating each time the dialog opens.
        If Not My.Settings.update Then
            My.Settings.Upgrade()
            My.Settings.update = True
            My.Settings.Save()
        End If

        Stdlohn = My.Settings.Stdlohn
        üStdlohn = My.Settings.üStdlohn
        mofr = My.Settings.mofr
        diefr = My.Settings.diefr
        mifr = My.Settings.mifr
        dofr = My.Settings.dofr
        frfr = My.Settings.frfr
        safr = My.Settings.safr
        sofr = My.Settings.sofr
        mosp = My.Settings.mosp
        diesp = My.Settings.diesp
        misp = My.Settings.misp
        dosp = My.Settings.dosp
        frsp = My.Settings.frsp
        sasp = My.Settings.sasp
        sosp = My.Settings.sosp
        mopa = My.Settings.mopa
        diepa = My.Settings.diepa
        mipa = My.Settings.mipa
        dopa = My.Settings.dopa
        frpa = My.Settings.frpa
        sapa = My.Settings.sapa
        sopa = My.Settings.sopa
    End Sub

    Private Sub ResetControlValues()
        ' The Integer is converted to its decimal text and goes into the mask, which is the
        ' reverse of OK reading back only the entered digits.
        MaskedTextBox1.Text = Stdlohn
        NumericUpDown2.Text = üStdlohn
        DateTimePicker1.Text = mofr
        DateTimePicker2.Text = diefr
        DateTimePicker3.Text = mifr
        DateTimePicker4.Text = dofr
        DateTimePicker5.Text = frfr
        DateTimePicker16.Text = safr
        DateTimePicker19.Text = sofr
        DateTimePicker6.Text = mosp
        DateTimePicker7.Text = diesp
        DateTimePicker8.Text = misp
        DateTimePicker9.Text = dosp
        DateTimePicker10.Text = frsp
        DateTimePicker18.Text = sasp
        DateTimePicker21.Text = sosp
        DateTimePicker11.Text = mopa
        DateTimePicker12.Text = diepa
        DateTimePicker13.Text = mipa
        DateTimePicker14.Text = dopa
        DateTimePicker15.Text = frpa
        DateTimePicker17.Text = sapa
        DateTimePicker20.Text = sopa

    End Sub

    '-----------------ENDE-----------------------------------

    '--------------------Dialog geöffnet---------------------

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
'-----------------------------ENDE-------------------------------
