''' <summary>
''' Bobbin and pickup profiles, saved, listed, loaded and removed through the real form.
''' </summary>
Public Class ProfileTests

    ''' <summary>
    ''' The key ends with a backslash so that subkey paths such as basic\First can be appended
    ''' directly.
    ''' </summary>
    Private Const Key As String = "HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\"

    <Fact>
    Public Sub BobbinProfilesAreSavedSelectedAndRemoved()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   Ui.Answering(Sub() Ui.Click(form.Button11), "OK")
                   ' Removing with no saved profiles only shows this one message.
                   Assert.Equal({"There are no saved items to remove"}, Ui.Messages)
                   form.GBTotalWinds.Text = "1234"
                   form.Bwire.Text = "0.3"
                   ' Button9 asks for a name; the answer First becomes the profile's subkey under
                   ' basic.
                   Ui.Answering(Sub() Ui.Click(form.Button9), "First")
                   ' The calculated size kept beside the wire size does not replace it.
                   Microsoft.Win32.Registry.SetValue(Key & "basic\First", "ACWireSize", "0.9")
                   form.GBTotalWinds.Text = "50"
                   Ui.Answering(Sub() Ui.Click(form.Button9), "Second")
                   ' Mono's registry keeps key names in lower case.
                   Assert.Equal({"first", "second"}, form.ComboBox1.Items.Cast(Of String)().Select(Function(n) n.ToLower()))
                   ' Right after saving, the newest profile is the one selected.
                   Assert.Equal("second", LCase(form.ComboBox1.Text))
                   form.ComboBox1.SelectedIndex = 0
                   ' Selecting First loads its saved winds, 1234, and its wire size 0.3 rather
                   ' than the ACWireSize of 0.9 written beside it.
                   Assert.Equal("1234", form.GBTotalWinds.Text)
                   Assert.Equal("0.3", form.Bwire.Text)
                   Assert.Equal("first", LCase(form.ptype.Text))
                   ' Answering Yes removes the selected First profile, leaves only Second in the
                   ' list, and loads its 50 winds.
                   Ui.Answering(Sub() Ui.Click(form.Button11), "Yes")
                   Assert.Equal({"second"}, form.ComboBox1.Items.Cast(Of String)().Select(Function(n) n.ToLower()))
                   Assert.Equal("50", form.GBTotalWinds.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub PickupModeSavesLoadsAndPopulatesPickupProfiles()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' Button32 switches to pickup mode, where the pickup list and the resistance
                   ' field appear. Button33 then fills the list with four pickup profiles.
                   form.Button32.PerformClick()
                   Assert.True(form.ComboBox3.Visible)
                   Assert.True(form.Resistance.Visible)
                   form.Button33.PerformClick()
                   Assert.Equal(4, form.ComboBox3.Items.Count)
                   form.GBTotalWinds.Text = "7777"
                   form.Resistance.Text = "5.5"
                   ' A profile saved in pickup mode goes under Guitar Pickups, so it joins the
                   ' pickup list as the fifth item and stays out of ComboBox1.
                   Ui.Answering(Sub() Ui.Click(form.Button9), "Mine")
                   Microsoft.Win32.Registry.SetValue(Key & "Guitar Pickups\Mine", "ACWireSize", "0.9")
                   Assert.Equal(5, form.ComboBox3.Items.Count)
                   Assert.Empty(form.ComboBox1.Items.Cast(Of String)().Where(Function(n) n.ToLower() = "mine"))
                   form.ComboBox3.SelectedIndex = form.ComboBox3.FindStringExact("P90")
                   ' Choosing P90 loads 10000 winds and a resistance of 8.0.
                   Assert.Equal("10000", form.GBTotalWinds.Text)
                   Assert.Equal("8.0", form.Resistance.Text)
                   form.ComboBox3.SelectedIndex = form.ComboBox3.FindStringExact("Mine")
                   Assert.Equal("7777", form.GBTotalWinds.Text)
                   Assert.Equal("5.5", form.Resistance.Text)
                   ' Loading Mine gives back its own values, and the wire size is expected as
                   ' 0.0633, not the 0.9 written as ACWireSize.
                   Assert.Equal("0.0633", form.Bwire.Text)
                   Assert.Equal("mine", LCase(form.ptype.Text))
                   ' Pressing Button32 again brings back the bobbin profile list.
                   form.Button32.PerformClick()
                   Assert.True(form.ComboBox1.Visible)
               End Sub)
    End Sub

End Class
