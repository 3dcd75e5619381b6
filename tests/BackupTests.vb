''' <summary>
''' Backup on the Settings page, through the regedit stand-in.
''' </summary>
Public Class BackupTests

    <Fact>
    Public Sub BackupWritesTheKeyItsSubkeysAndValuesToARegFile()
        Ui.Run(Sub()
                   Dim form = Ui.NewForm()
                   ' Saving a profile named Coil through Button9 creates a basic\coil subkey
                   ' holding Winds 1234, which the asserts at the end look for.
                   form.GBTotalWinds.Text = "1234"
                   Ui.Answering(Sub() Ui.Click(form.Button9), "Coil")
                   form.TabControl2.SelectedIndex = 2
                   ' The jog speed on the Settings tab is stored as text under the top key, which
                   ' is why it is expected as "300" in quotes.
                   form.Jogs.Text = "300"
                   Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "backup-test.reg")
                   ' Deleting any earlier export first means the wait below cannot be satisfied by
                   ' a file left over from another run.
                   IO.File.Delete(file)
                   ' Mono's registry writes changed values to disk three seconds later.
                   Ui.Pump(3500)
                   Ui.Answering(Sub() form.Button34.PerformClick(), "OK", file)
                   ' The export is written by a separate regedit process, so the test polls until
                   ' the file exists and is not empty.
                   Ui.WaitFor(Function() IO.File.Exists(file) AndAlso New IO.FileInfo(file).Length > 0)
                   Dim export = IO.File.ReadAllText(file)
                   Assert.StartsWith("Windows Registry Editor Version 5.00" & vbCrLf, export)
                   Assert.Contains("[HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder]" & vbCrLf, export)
                   Assert.Contains("""jogspeedn""=""300""" & vbCrLf, export)
                   Assert.Contains("[HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic\coil]" & vbCrLf, export)
                   Assert.Contains("""Winds""=""1234""" & vbCrLf, export)
                   ' Integer values are exported as dword with eight lower-case hex digits, so 1
                   ' becomes 00000001; text values are written in quotes instead.
                   Assert.Contains("""WireDirection""=dword:00000001" & vbCrLf, export)
               End Sub)
    End Sub

End Class
