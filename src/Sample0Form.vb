' Polls a PC104 A/D card through a 104-AIM-32 multiplexer and shows one voltage per channel. Start
' reads both hex addresses, writes the input-mode control byte to the multiplexer and enables
' TestTimer. Each tick then selects each channel in turn, waits for the multiplexer to settle and
' for the A/D end of conversion, and converts the 12-bit result to volts. Ended, CalSpace, Range
' and Gain are shared form state. The option buttons and gain list change them, and Start and
' every tick read them, so a change takes effect from the next tick onward.
Option Strict Off
Option Explicit On
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Namespace Sample0
Friend Class Sample0Form
	Inherits System.Windows.Forms.Form

    Private Declare Function InPortB Lib "ACCES32.dll" Alias "VBInPortB" (ByVal Port As Integer) As Short
    Private Declare Function InPort Lib "ACCES32.dll" Alias "VBInPort" (ByVal Port As Integer) As Short
    Private Declare Function OutPortB Lib "ACCES32.dll" Alias "VBOutPortB" (ByVal Port As Integer, ByVal Value As Byte) As Short
    Private Declare Function OutPort Lib "ACCES32.dll" Alias "VBOutPort" (ByVal Port As Integer, ByVal Value As Byte) As Short


	'********************************************************************************************************
	'* Demonstration program that shows how to use a PC104-AIM-32 module to enable a PC104 A/D card to read *
	'* 32 single ended or 16 differential channels (one channel at a time).  Please refer to the           *
	'* 104-AIM-32 manual for more information.                                                              *
	'********************************************************************************************************

	Public BaseAddress As Integer 'Address of A/D card
	Public AIM32Addr As Integer 'Address for 104-AIM-32
	Public CalSpace As Integer ' Cal Space value
	Public Ended As Integer ' 1 = single ended, 0 = differential
	''' <summary>
	''' Added to the channel number written to the multiplexer; its values are multiples of 32, so
	''' they sit above channel numbers 0 to 31.
	''' </summary>
	Public Range As Integer ' Range value written to 104-AIM-32
	Public Mode As Integer ' Mode value
	''' <summary>
	''' Divides the computed voltage, so the default of 0.5 gives a full scale of nearly 10 V.
	''' </summary>
	Public Gain As Double ' Stores gain value
	Public EEPROMReady As Boolean ' Is EEPROM free?


    Private Sub EndOption_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EndOption.CheckedChanged
        If eventSender.Checked Then

            Dim Index As Short = EndOption.GetIndex(eventSender)
            Dim i As Short

            ' Differential mode uses only channels 0 to 15, so labels 16 to 31 are shown only in
            ' single ended mode.
            If Index = 0 Then ' single ended

              Ended = 1
              Channel2Label.Visible = True
              Volts2Label.Visible = True
              For i = 16 To 31
                ChannelLabels.Item(i).Visible = True
                VoltsLabels.Item(i).Visible = True
              Next i

            ElseIf Index = 1 Then ' differential

              Ended = 0
              Channel2Label.Visible = False
              Volts2Label.Visible = False
              For i = 16 To 31
                ChannelLabels.Item(i).Visible = False
                VoltsLabels.Item(i).Visible = False
              Next i

            End If

            ' The control byte is 16 plus the mode bit plus CalSpace, for example 17 for single
            ' ended with CalSpace 0; writing it here applies the new mode without restarting the
            ' test.
            OutPortB(AIM32Addr + 1, Ended + CalSpace + 16)
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole process at once, including a running timer.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub Sample0Form_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' The defaults pair Gain 0.5 with Range 0, the same pair the gain list maps, and select
        ' single ended mode.
        CalSpace = 0
        Ended = 1
        Range = 0
        Mode = 0
        Gain = 0.5
        EEPROMReady = False

        If InPortB(&H61) = &HFFFFAA55 Then ' if ACCESNT.SYS not detected
          MsgBox("ACCESNT.SYS not detected. Please copy ACCESNT.SYS into [NT]/system32/drivers and re-run this sample.", , "Warning")
        End If

    End Sub

    Private Sub GainComboBox_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GainComboBox.SelectedIndexChanged
        ' With Option Strict Off, the list text is converted to a number implicitly; a gain not
        ' matched below leaves Range at its previous value.
        Gain = GainComboBox.Text

        If Gain = 0.5 Then
          Range = 0
        ElseIf Gain = 1 Then
          Range = 32
        ElseIf Gain = 2 Then
          Range = 64
        ElseIf Gain = 50 Then
          Range = 96
        ElseIf Gain = 100 Then
          Range = 128
        ElseIf Gain = 200 Then
          Range = 160
        End If

    End Sub

    Private Sub StartButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StartButton.Click
        ' The button toggles: while the timer runs it stops the test and re-enables the address
        ' boxes; otherwise it starts a test.
        If TestTimer.Enabled Then
          TestTimer.Enabled = False
          StartButton.Text = "Start Test"
          BaseEdit.Enabled = True
          AIM32Edit.Enabled = True

        Else
          StartButton.Text = "Abort Test"
          BaseEdit.Enabled = False
          AIM32Edit.Enabled = False

          ' The boxes are read as hex by prefixing &H, so 300 becomes 768; text that is not hex
          ' makes CInt throw.
          BaseAddress = CInt("&H" & BaseEdit.Text)
          AIM32Addr = CInt("&H" & AIM32Edit.Text)
          OutPortB(AIM32Addr + 1, 16 + Ended + CalSpace)
          TestTimer.Enabled = True

        End If
    End Sub

    Private Sub TestTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestTimer.Tick

        Dim Counter As Short
        Dim FinishChannel As Short
        Dim TimeOut As Integer
        Dim DigitalValue As Short
        Dim Volts As Double

        ' Differential mode scans 16 channel pairs; single ended mode scans all 32 channels.
        If Ended = 0 Then
          FinishChannel = 16
        Else
          FinishChannel = 32
        End If

        For Counter = 0 To FinishChannel - 1 Step 1

          TimeOut = 65535
          ' The low bits pick the channel and Range adds the gain code; for example, channel 5 at
          ' gain 2 writes 5 + 64 = 69.
          OutPortB(AIM32Addr, Counter + Range)

          ' Polls up to 65535 times while the busy bit is set; only the later A/D wait decides
          ' whether a timeout is shown.
          While CheckForBusy(AIM32Addr + 1) And (TimeOut > 0)
            TimeOut = TimeOut - 1
          End While

          TimeOut = 65535
          ' Writing to BaseAddress + 2 starts the conversion that the next loop waits for, and
          ' TimeOut is reloaded so this wait gets its own 65535 polls.
          OutPortB(BaseAddress + 2, &H0)

          While CheckForEOC(BaseAddress) = False And TimeOut > 0
            TimeOut = TimeOut - 1
          End While

          If TimeOut = 0 Then
            VoltsLabels.Item(Counter).Text = "A/D Timeout"
          Else
            DigitalValue = InPort(BaseAddress + 2)
            ' Keeps the low 12 bits and scales 4096 counts to 5 V divided by Gain; for example,
            ' 2048 counts at gain 1 gives 2.5 V.
            Volts = ((DigitalValue And &HFFF) * 5) / Gain / &H1000
            VoltsLabels.Item(Counter).Text = VB6.Format(Volts, "##.########")
          End If

        Next Counter

    End Sub

    ''' <summary>
    ''' Returns whether bit &amp;H80 of the byte at Address is set, which the tick loop treats as
    ''' end of conversion.
    ''' </summary>
    Private Function CheckForEOC(ByVal Address As Short) As Boolean

        Dim Temp As Byte

        Temp = InPortB(Address)

        If (Temp And &H80) = &H80 Then
          CheckForEOC = True
        Else
          CheckForEOC = False
        End If

    End Function

    ''' <summary>
    ''' Returns whether bit &amp;H40 of the byte at Address is set, which the tick loop treats as
    ''' the multiplexer still settling.
    ''' </summary>
    Private Function CheckForBusy(ByRef Address As Short) As Boolean
        Dim Temp As Byte

        Temp = InPortB(Address)
        If (Temp And &H40) = &H40 Then
          CheckForBusy = True
        Else
          CheckForBusy = False
        End If
  End Function
End Class
End Namespace
