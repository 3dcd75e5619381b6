Imports System.IO.Ports
Imports System.Math

Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form


    Private Sub ADramppause_click(sender As Object, e As System.EventArgs) Handles ADramppause.Click
        ' Editable only while the wait loop below runs.
        ADramppause.ReadOnly = False
        editinginprogress = 1
        editing2.Visible = True
        ' Stays in this handler, pumping window messages so typing and other clicks still run,
        ' until other code sets editinginprogress back to 0; only then is the notice hidden and
        ' the box locked again.
        Do Until editinginprogress = 0
            Application.DoEvents()
        Loop
        editing2.Visible = False
        ADramppause.ReadOnly = True
    End Sub

    Private Sub ADWinds2_TextChanged(sender As System.Object, e As System.EventArgs) Handles ADWinds2.TextChanged

    End Sub

    Private Sub OffsetMM_TextChanged(sender As System.Object, e As System.EventArgs) Handles OffsetMM.TextChanged

    End Sub

    Private Sub UseHoming_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles UseHoming.CheckedChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged_1(sender As System.Object, e As System.EventArgs) Handles CheckBox2.CheckedChanged
        ' A checked box turns the tooltips off, so the stored "tips" value is 1 when tips are off
        ' and 0 when on.
        If CheckBox2.Checked = True Then
            ToolTip2.Active = False
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "tips", 1)
        Else
            ToolTip2.Active = True
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvaLor\CNC 200mm Coil Winder\basic", "tips", 0)
        End If
    End Sub


End Class
