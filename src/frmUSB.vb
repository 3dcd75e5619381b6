Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB bounds are inclusive, so each buffer holds 65 bytes, indices 0 to 64.
    ''' </summary>
    Dim BufferIn(64) As Byte
    ''' <summary>
    ''' The shared 65-byte size only suits exchanges of up to 65 bytes; a larger exchange would run
    ''' past index 64.
    ''' </summary>
    Dim BufferOut(64) As Byte
    ''' <summary>
    ''' Declared without a type, so each of its 100001 slots, 0 to 100000, is an Object that starts
    ''' as Nothing.
    ''' </summary>
    Dim counterwind3(100000)
    Public btByte(4) As Byte
    Dim myStopwatch As New Stopwatch
    ''' <summary>
    ''' TimeSpan is a value type, so this holds the Elapsed value copied when the form is built,
    ''' before Load starts the stopwatch; it stays zero, and a current reading needs
    ''' myStopwatch.Elapsed.
    ''' </summary>
    Dim elapsed As TimeSpan = myStopwatch.Elapsed
    Dim Bm As Bitmap = Nothing
    Dim PictureScale As Single = 1.0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Start-up: what the program saved comes back (a value not saved yet leaves the designer's),
    ''' the saved lists are filled, the startup page and mode are chosen, and the winder is connected.
    ''' </summary>
    Private Sub frmUSB_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        If saved("SPBR") IsNot Nothing Then stepsrev.Text = saved("SPBR")
        If saved("SPFR3") IsNot Nothing Then FeederStepsPerRev.Text = saved("SPFR3")
        If saved("BSP") IsNot Nothing Then ballscrewpitch.Text = saved("BSP")
        If saved("Motorconfig") IsNot Nothing Then MotorConfig.Text = saved("Motorconfig")
        If saved("jogspeedn") IsNot Nothing Then Jogs.Text = saved("jogspeedn")
        If saved("bobbinjogspeed") IsNot Nothing Then BobJogSpeed.Text = saved("bobbinjogspeed")
        ' A stored value counts as ticked only when it equals 1; 0 or any other number unticks the
        ' box.
        If saved("limitsinstalled") IsNot Nothing Then limitinstalled.Checked = (saved("limitsinstalled") = 1)
        If saved("esinstalled") IsNot Nothing Then esinstalled.Checked = (saved("esinstalled") = 1)
        If saved("Reversebobbin") IsNot Nothing Then Reversebobbin.Checked = (saved("Reversebobbin") = 1)
        If saved("Reversefeeder") IsNot Nothing Then ReverseFeeder.Checked = (saved("Reversefeeder") = 1)
        If saved("piccontroller") IsNot Nothing Then piccontroller.Checked = (saved("piccontroller") = 1)
        If saved("Keepalive") IsNot Nothing Then keepalive.Checked = (saved("Keepalive") = 1)
        ' This runs after the keepalive box is restored, so the timer follows the saved choice
        ' rather than the designer's.
        Timer1.Enabled = keepalive.Checked
        ' Colours are kept as signed ARGB numbers.
        Dim colour As New ColorDialog
        ' One dialog only carries the colour into colourB, colourF and colourBo, and each line
        ' sets Color just before its call; a stored -16777216, for example, is opaque black.
        If saved("background") IsNot Nothing Then colour.Color = Color.FromArgb(saved("background")) : colourB(colour)
        If saved("foreground") IsNot Nothing Then colour.Color = Color.FromArgb(saved("foreground")) : colourF(colour)
        If saved("border") IsNot Nothing Then colour.Color = Color.FromArgb(saved("border")) : colourBo(colour)
        ' Each stored index must fall within its list's item count, or the SelectedIndex setter
        ' throws.
        If saved("startkeymapping") IsNot Nothing Then StartKeyMap.SelectedIndex = saved("startkeymapping")
        If saved("stopkeymapping") IsNot Nothing Then StopKeyMap.SelectedIndex = saved("stopkeymapping")
        If saved("pausekeymapping") IsNot Nothing Then PauseKeyMap.SelectedIndex = saved("pausekeymapping")
        If saved("homekeymapping") IsNot Nothing Then HomeKeyMap.SelectedIndex = saved("homekeymapping")
        If saved("reversekeymapping") IsNot Nothing Then ReverseKeyMap.SelectedIndex = saved("reversekeymapping")
        If saved("forwardkeymapping") IsNot Nothing Then ForwardKeyMap.SelectedIndex = saved("forwardkeymapping")
        If saved("leftkeymapping") IsNot Nothing Then LeftKeyMap.SelectedIndex = saved("leftkeymapping")
        If saved("rightkeymapping") IsNot Nothing Then RightKeyMap.SelectedIndex = saved("rightkeymapping")
        ' The subkey is appended to the base key path, so these values come from its child key
        ' instead of the base key.
        If saved("tips", "\basic") IsNot Nothing Then CheckBox2.Checked = (saved("tips", "\basic") = 1)
        If saved("manualmode", "\basic") IsNot Nothing Then msover.Checked = (saved("manualmode", "\basic") = 1)
        If saved("bobbinrev", "\basic") IsNot Nothing Then bobbinjogrev.Text = saved("bobbinrev", "\basic")
        If saved("incrementcounterjog", "\basic") IsNot Nothing Then CheckBox3.Checked = (saved("incrementcounterjog", "\basic") = 1)
        If saved("travelclick", "\basic") IsNot Nothing Then TextBox39.Text = saved("travelclick", "\basic")
        If saved("tips", "\StandardScriptSettings") IsNot Nothing Then CheckBox1.Checked = (saved("tips", "\StandardScriptSettings") = 1)
        If saved("manualmode", "\StandardScriptSettings") IsNot Nothing Then ADmsover.Checked = (saved("manualmode", "\StandardScriptSettings") = 1)
        If saved("travelclick", "\StandardScriptSettings") IsNot Nothing Then ADTextBox39.Text = saved("travelclick", "\StandardScriptSettings")

        ' The startup choices, in the order Button27 saves them.
        ComboBox2.Items.AddRange(New Object() {"Bobbin Winding", "Pickup Winding", "Standard Script Engine", "Settings"})
        If saved("tab") IsNot Nothing Then ComboBox2.SelectedIndex = saved("tab")
        ' Startup choice 2 opens tab 1 and choice 3 opens tab 2, while choices 0 and 1 leave
        ' TabControl2 on its designer page.
        If ComboBox2.SelectedIndex = 2 Then TabControl2.SelectedIndex = 1
        If ComboBox2.SelectedIndex = 3 Then TabControl2.SelectedIndex = 2

        ' The lists are filled before the LastSelected items are chosen, because SelectedItem can
        ' only select an item the list already holds.
        enreg()
        enreg3()
        enreg2()
        ADComboBox1.SelectedItem = saved("LastSelected", "\StandardScriptSettings")
        ComboBox3.SelectedItem = saved("LastSelected", "\Guitar Pickups")
        ComboBox1.SelectedItem = saved("LastSelected", "\basic")
        ' switchthem moves pickup on to 1 (bobbins) or 2 (pickups).
        pickup = 0
        ' With no stored value, Nothing = 1 is False, so pickup stays 0 before switchthem runs.
        If saved("defaultbobbintype") = 1 Then pickup = 1
        switchthem()
        calcbobbinwire()
        calculateitnow1()
        calculateitnow2()

        ' The stopwatch starts just before the connection call, so its timing begins as the
        ' connection is made.
        myStopwatch.Start()
        HIDDLLInterface.ConnectToHID(Me)
    End Sub

    Private Function saved(ByVal name As String, Optional ByVal subkey As String = "") As Object
        ' GetValue returns Nothing when either the value or the key is absent, and every Load
        ' check relies on that to keep the designer value; an empty subkey reads the base key
        ' itself.
        Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder" & subkey, name, Nothing)
    End Function

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, and components stays
            ' Nothing when the designer added none.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is released even if disposing components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
End Class
