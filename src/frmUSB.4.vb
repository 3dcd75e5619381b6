Imports System.Math
Imports DALVOLIX.globalitems
Partial Public Class frmUSB
    Inherits System.Windows.Forms.Form

#Region "Form variables"
    '------------------------------------------------------------------'
    Dim temp
    Dim bit7value$, bit6value$, bit5value$, bit4value$
    Dim bit3value$, bit2value$, bit1value$, bit0value$
    Dim speedcheck
    Public XstepByte1, XstepByte2, XstepByte3, XstepByte4 As Byte
    Public YstepByte1, YstepByte2, YstepByte3, YstepByte4 As Byte
    Public XFreqByte1, XFreqByte2, XFreqByte3, XFreqByte4 As Byte
    Public YFreqByte1, YFreqByte2, YFreqByte3, YFreqByte4 As Byte
    '------------------------------------------------------------------'

#End Region

#Region "Calculations"
    ' Just Calculate: works out the speeds and frequencies from the pulses and speed shown.
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        calcit()
    End Sub

    '------------------------------------------------------------------'
    Private Sub calcit()
        'NEED TO CALCULATE FOR X AS MASTER, Y AS SLAVE
        'AND FOR Y AS MASTER, X AS SLAVE
        'THEN DISPLAY THE SLOWEST AS THE SPEED CHOSEN
        Dim holdit, count, decipoint
        Dim pulseratio
        'First calculate the speeds
        count = 0
        datacalc.Text = bit7value + bit6value + bit5value + bit4value + bit3value + bit2value + bit1value + bit0value
        ' Val turns an empty bit string into 0, so every bit keeps its place in databits, while
        ' the text shown above loses the place of an unset bit.
        databits = BinToDec(Val(bit7value) & Val(bit6value) & Val(bit5value) & Val(bit4value) & Val(bit3value) & Val(bit2value) & Val(bit1value) & Val(bit0value))
        TextBox1.Text = databits
        'Determine number of steps to move to get up rate required
        Dim pulsecount
        If Val(xpulses.Text) > 0 Then
            holdit = "" : decipoint = "" : count = 1
            ' Digits before the point build holdit and digits after it build decipoint; the jump
            ' keeps the point itself out of both.
            For pulsecount = 1 To Len(xpulses.Text)
                temp = Mid(xpulses.Text, pulsecount, 1)
                If count = 1 Then
                    If temp = "." Then count = 2 : GoTo 10
                    holdit = holdit + temp
                End If
                If count = 2 Then decipoint = decipoint + temp
10:
            Next pulsecount
            'ADDED 31 mar 06
            If decipoint = "" Then GoTo 20
            ' Only a fraction above one half rounds up, so 12.7 becomes 13 but 12.5 and 12.50 stay
            ' 12, and .7 becomes 1.
            If Val("0." & decipoint) > 0.5 Then holdit = Val(holdit) + 1
20:
            ' Val drops anything in holdit that is not a number.
            xpulses.Text = Val(holdit)
        Else
            xpulses.Text = 0
        End If
        ' TextBox6 keeps a running total of the rounded X pulses over every call; TextBox9 does
        ' the same for Y.
        TextBox6.Text = Val(TextBox6.Text) + Val(xpulses.Text)
        'LongToBytes calculates the new byte array (btByte(0-3)
        'need to read those bytes into XstepByteX variables
        LongToBytes(Val(xpulses.Text))
        ' Copy the four bytes out before the next LongToBytes call refills btByte.
        XstepByte1 = btByte(0)
        XstepByte2 = btByte(1)
        XstepByte3 = btByte(2)
        XstepByte4 = btByte(3)
        If Val(ypulses.Text) > 0 Then
            holdit = "" : decipoint = "" : count = 1
            For pulsecount = 1 To Len(ypulses.Text)
                temp = Mid(ypulses.Text, pulsecount, 1)
                If count = 1 Then
                    If temp = "." Then count = 2 : GoTo 30
                    holdit = holdit + temp
                End If
                If count = 2 Then decipoint = decipoint + temp
30:
            Next pulsecount
            'ADDED 31 mar 06
            If decipoint = "" Then GoTo 40
            If Val("0." & decipoint) > 0.5 Then holdit = Val(holdit) + 1
40:
            ypulses.Text = Val(holdit)
        Else
            ypulses.Text = 0
        End If
        TextBox9.Text = Val(TextBox9.Text) + Val(ypulses.Text)
        LongToBytes(Val(ypulses.Text))
        YstepByte1 = btByte(0)
        YstepByte2 = btByte(1)
        YstepByte3 = btByte(2)
        YstepByte4 = btByte(3)
        ' A missing or non-positive increment would leave the frequency lines dividing by zero, so
        ' 100 is used instead.
        If Val(increments.Text) <= 0 Then increments.Text = 100
        If Val(ADincrements.Text) <= 0 Then ADincrements.Text = 100
        'mar 7/06 added basespeed logic so
        'can use half speed on the slow side
        'NOV 12/06
        If Val(xpulses.Text) > Val(ypulses.Text) Then
            X_Speed.Text = Val(basespeed.Text)
            pulseratio = Val(xpulses.Text) / Val(ypulses.Text)
            Y_speed.Text = Val(X_Speed.Text) / pulseratio
            ' Tab 1 divides by increments; any other tab value uses ADincrements.
            If whattab = 1 Then
                XssFreq.Text = Val(X_Speed.Text) / Val(increments.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(increments.Text)
            Else
                XssFreq.Text = Val(X_Speed.Text) / Val(ADincrements.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(ADincrements.Text)
            End If
        ElseIf Val(ypulses.Text) > Val(xpulses.Text) Then
            Y_speed.Text = Val(basespeed.Text)
            pulseratio = Val(ypulses.Text) / Val(xpulses.Text)
            X_Speed.Text = Val(Y_speed.Text) / pulseratio
            If whattab = 1 Then
                XssFreq.Text = Val(X_Speed.Text) / Val(increments.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(increments.Text)
            Else
                XssFreq.Text = Val(X_Speed.Text) / Val(ADincrements.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(ADincrements.Text)
            End If
        End If
        ' Equal counts, including both zero, run both axes at basespeed.
        If Val(ypulses.Text) = Val(xpulses.Text) Then
            X_Speed.Text = Val(basespeed.Text)
            Y_speed.Text = Val(basespeed.Text)
            If whattab = 1 Then
                XssFreq.Text = Val(X_Speed.Text) / Val(increments.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(increments.Text)
            Else
                XssFreq.Text = Val(X_Speed.Text) / Val(ADincrements.Text)
                YssFreq.Text = Val(Y_speed.Text) / Val(ADincrements.Text)
            End If
        End If
        ' When both counts are zero the equal branch sets basespeed on both axes; these lines
        ' bring each idle axis back to zero.
        If xpulses.Text = 0 Then X_Speed.Text = 0
        If ypulses.Text = 0 Then Y_speed.Text = 0
        If piccontroller.Checked = True Then
            ' Each speed is scaled by 2251800/65536, about 34.36; e.g. 1000 gives 34359 once Int
            ' drops the fraction. Only the dds values are truncated and turned into bytes.
            XssFreqRAW.Text = Val(XssFreq.Text) * 2251800
            XssFreqRAW.Text = XssFreqRAW.Text / 65536
            YssFreqRAW.Text = Val(YssFreq.Text) * 2251800
            YssFreqRAW.Text = YssFreqRAW.Text / 65536
            xddscalc.Text = Val(X_Speed.Text) * 2251800
            xddscalc.Text = Val(xddscalc.Text) / 65536
            yddscalc.Text = Val(Y_speed.Text) * 2251800
            yddscalc.Text = Val(yddscalc.Text) / 65536
            yddscalc.Text = Int(Val(yddscalc.Text))
            xddscalc.Text = Int(Val(xddscalc.Text))
            LongToBytes(Val(xddscalc.Text))
            XFreqByte1 = btByte(0)
            XFreqByte2 = btByte(1)
            XFreqByte3 = btByte(2)
            XFreqByte4 = btByte(3)
            LongToBytes(Val(yddscalc.Text))
            YFreqByte1 = btByte(0)
            YFreqByte2 = btByte(1)
            YFreqByte3 = btByte(2)
            YFreqByte4 = btByte(3)
        Else
            'Begin Calculate to components (Intelligent Motion method)
            XssFreqRAW.Text = Val(XssFreq.Text)
            XssFreqRAW.Text = Val(XssFreq.Text)
            XssFreqRAW.Text = Val(XssFreqRAW.Text) * 10.7374184
            tempbinarycalc.Text = DecToBin(Val(XssFreqRAW.Text))
            checklen14() 'will force tempbinarycalc value to 28 digits L to R
            ' With the 28 digits checklen14 leaves, the first 14 are the high half and the rest
            ' the low half; e.g. 20000 gives MSB 1 and LSB 3616.
            TempMSB.Text = Mid(tempbinarycalc.Text, 1, 14)
            TempLSB.Text = Mid(tempbinarycalc.Text, 15, 28)
            XssFreqRAW.Text = BinToDec(Val(TempLSB.Text))
            XssFreqRAWMSB.Text = BinToDec(Val(TempMSB.Text))
            YssFreqRAW.Text = Val(YssFreq.Text)
            YssFreqRAW.Text = Val(YssFreq.Text)
            YssFreqRAW.Text = Val(YssFreqRAW.Text) * 10.7374184
            tempbinarycalc.Text = DecToBin(Val(YssFreqRAW.Text))
            checklen14() 'will force tempbinarycalc value to 28 digits L to R
            TempMSB.Text = Mid(tempbinarycalc.Text, 1, 14)
            TempLSB.Text = Mid(tempbinarycalc.Text, 15, 28)
            YssFreqRAW.Text = BinToDec(Val(TempLSB.Text))
            YssFreqRAWMSB.Text = BinToDec(Val(TempMSB.Text))
            'COMPONENTS XddsCalc, yddsCalc
            xddscalc.Text = Val(X_Speed.Text)
            xddscalc.Text = Val(xddscalc.Text)
            xddscalc.Text = Val(xddscalc.Text) * 10.7374184
            tempbinarycalc.Text = DecToBin(Val(xddscalc.Text))
            checklen14() 'will force tempbinarycalc value to 28 digits L to R
            TempMSB.Text = Mid(tempbinarycalc.Text, 1, 14)
            TempLSB.Text = Mid(tempbinarycalc.Text, 15, 28)
            xddscalc.Text = BinToDec(Val(TempLSB.Text))
            xddscalcMSB.Text = BinToDec(Val(TempMSB.Text))
            yddscalc.Text = Val(Y_speed.Text)
            yddscalc.Text = Val(yddscalc.Text)
            yddscalc.Text = Val(yddscalc.Text) * 10.7374184
            tempbinarycalc.Text = DecToBin(Val(yddscalc.Text))
            checklen14() 'will force tempbinarycalc value to 28 digits L to R
            TempMSB.Text = Mid(tempbinarycalc.Text, 1, 14)
            TempLSB.Text = Mid(tempbinarycalc.Text, 15, 28)
            yddscalc.Text = BinToDec(Val(TempLSB.Text))
            yddscalcMSB.Text = BinToDec(Val(TempMSB.Text))
        End If
        ' The displayed speed comes from the Y speed alone, whichever axis is master, and is shown
        ' only when whattab is 1 or 2.
        speedcheck = Val(Y_speed.Text) / Val(speedmultiplier.Text)
        If whattab = 1 Then calculatedspeed.Text = speedcheck
        'mar7/06 Added improvements 'Mod_speed_change. . .
        If whattab = 2 Then ADcalculatedspeed.Text = speedcheck

    End Sub

    ''' <summary>
    ''' Splits a whole number into btByte(0) to btByte(3), low byte first.
    ''' </summary>
    Public Sub LongToBytes(ByVal value As Long)
        btByte(0) = value And &HFF
        btByte(1) = (value >> 8) And &HFF
        btByte(2) = (value >> 16) And &HFF
        btByte(3) = (value >> 24) And &HFF
    End Sub

    ''' <summary>
    ''' Lays the turns out along the bobbin width (the pickup height in pickup mode), one wire size
    ''' a turn: the winds that fit in a layer, the layers the total windings need and the width
    ''' they cover.
    ''' </summary>
    Private Sub calcbobbinwire()
        calculatedwiresize.Text = Val(Bwire.Text)
        windsperlayerori.Text = Int(Val(GBBobbinHeight.Text) / Val(Bwire.Text))
        calctotllayers.Text = Ceiling(Val(GBTotalWinds.Text) / Val(windsperlayerori.Text))
        calculatebobbinwidth.Text = Format(Val(windsperlayerori.Text) * Val(Bwire.Text), "0.0000")
    End Sub
    '------------------------------------------------------------------'

#End Region

End Class
