' Works Sample0Form through its controls, with the ACCES32 stand-in beneath as the port space.
Public Class Sample0FormTests

  ''' <summary>
  ''' The tests read and write the same ACCES32 port space the form uses, through these two entry
  ''' points, both to preset card registers and to check what the form wrote.
  ''' </summary>
  Private Declare Function InPortB Lib "ACCES32.dll" Alias "VBInPortB" (ByVal Port As Integer) As Short
  Private Declare Function OutPortB Lib "ACCES32.dll" Alias "VBOutPortB" (ByVal Port As Integer, ByVal Value As Byte) As Short

  ''' <summary>
  ''' These match the form's default addresses, which it shows as "300" and "320" in BaseEdit and
  ''' AIM32Edit.
  ''' </summary>
  Private Const Base As Integer = &H300
  Private Const AIM32 As Integer = &H320

  ' Shows a new form, so Load runs, with the A/D card's end of conversion and count set.
  Private Function Shown(ByVal Count As Integer) As Sample0Form
    ' Clears the four AIM32 ports so each test starts with no control bytes left over from an
    ' earlier one.
    For Port As Integer = 0 To 3
      OutPortB(AIM32 + Port, 0)
    Next
    ' Sets bit 7 at the base port. ScanShowsVoltsTimeoutsAndOnlyDifferentialRows writes &H7F here
    ' and then gets "A/D Timeout", so the form waits on this bit.
    OutPortB(Base, &H80)
    ' Splits the count into a low byte at Base+2 and a high byte at Base+3. For example, 2048 =
    ' &H800 gives 0 and 8, and &HF800 gives 0 and &HF8.
    OutPortB(Base + 2, Count And &HFF)
    OutPortB(Base + 3, Count >> 8)
    Dim Form As New Sample0Form
    Form.Show()
    Return Form
  End Function

  ' Raises a control's event as the control itself does.
  Private Sub Raise(ByVal Target As Object, ByVal OnEvent As String)
    ' Calls the protected On method by reflection, so the handlers run at once without a message
    ' loop or waiting out the timer interval.
    Target.GetType().GetMethod(OnEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {EventArgs.Empty})
  End Sub

  Private Sub Tick(ByVal Form As Sample0Form)
    Raise(Form.TestTimer, "OnTick")
  End Sub

  Private Function VoltsShown(ByVal Form As Sample0Form, ByVal First As Short, ByVal Last As Short) As String()
    Dim Texts As New List(Of String)
    For i As Short = First To Last
      Texts.Add(Form.VoltsLabels(i).Text)
    Next
    ' Distinct collapses repeats, so a one-element result means every label in the range shows the
    ' same text.
    Return Texts.Distinct().ToArray()
  End Function

  <Fact>
  Public Sub StartOpensWithDefaults()
    Dim Form As New Sample0Form
    ' These values are set before Show so the asserts prove that Load overwrites them with 0 and
    ' 0.5.
    Form.Range = 99
    Form.Gain = 7
    Using Form
      Form.Show()
      Assert.Equal("104-AIM-32 Sample 0", Form.Text)
      Assert.Equal(0, Form.Range)
      Assert.Equal(0.5, Form.Gain)
      Assert.Equal(1, Form.Ended)
      Assert.Equal("0.5", Form.GainComboBox.Text)
      Assert.True(Form._EndOption_0.Checked)
      Assert.Equal("300", Form.BaseEdit.Text)
      Assert.Equal("320", Form.AIM32Edit.Text)
      For i As Short = 0 To 31
        Assert.Equal("Channel " & i, Form.ChannelLabels(i).Text)
        Assert.True(Form.ChannelLabels(i).Visible)
      Next
    End Using
  End Sub

  <Fact>
  Public Sub GainSetsRangeAndScale()
    Dim Gains() As String = {"0.5", "1", "2", "50", "100", "200"}
    ' Each expected reading is 2.5 divided by the gain, written without a leading zero below one.
    ' For example, 2.5 / 50 = .05.
    Dim Volts() As String = {"5", "2.5", "1.25", ".05", ".025", ".0125"}
    Using Form As Sample0Form = Shown(2048)
      Form.StartButton.PerformClick()
      For i As Integer = 0 To 5
        Form.GainComboBox.SelectedIndex = i
        Assert.Equal(CDbl(Gains(i)), Form.Gain)
        Tick(Form)
        ' The range byte is the last channel, 31, plus 32 times the gain index. For example, index
        ' 3 (gain 50) gives 127.
        Assert.Equal(31 + 32 * i, CInt(InPortB(AIM32)))
        Assert.Equal({Volts(i)}, VoltsShown(Form, 0, 31))
      Next
    End Using
  End Sub

  <Fact>
  Public Sub EndedOptionsShowRowsAndWriteControlByte()
    Using Form As Sample0Form = Shown(2048)
      Form.StartButton.PerformClick()
      Form._EndOption_1.Checked = True
      Assert.Equal(0, Form.Ended)
      ' The control byte is 16 plus Ended: 16 when _EndOption_1 is checked and 17 when
      ' _EndOption_0 is checked.
      Assert.Equal(16, CInt(InPortB(AIM32 + 1)))
      Assert.False(Form.Channel2Label.Visible)
      Assert.True(Form.ChannelLabels(15).Visible)
      For i As Short = 16 To 31
        Assert.False(Form.ChannelLabels(i).Visible)
        Assert.False(Form.VoltsLabels(i).Visible)
      Next
      Form._EndOption_0.Checked = True
      Assert.Equal(1, Form.Ended)
      Assert.Equal(17, CInt(InPortB(AIM32 + 1)))
      Assert.True(Form.Volts2Label.Visible)
      For i As Short = 16 To 31
        Assert.True(Form.ChannelLabels(i).Visible)
        Assert.True(Form.VoltsLabels(i).Visible)
      Next
    End Using
  End Sub

  <Fact>
  Public Sub StartThenAbort()
    Using Form As Sample0Form = Shown(2048)
      Form.BaseEdit.Text = "2A0"
      ' The hex text is parsed regardless of case, so "34f" becomes &H34F.
      Form.AIM32Edit.Text = "34f"
      OutPortB(&H350, 0)
      OutPortB(&H351, &H5A)
      Form.StartButton.PerformClick()
      Assert.Equal(&H2A0, Form.BaseAddress)
      Assert.Equal(&H34F, Form.AIM32Addr)
      Assert.Equal(17, CInt(InPortB(&H350)))
      ' Start writes the control byte only to AIM32Addr + 1, here &H350, and leaves &H351 with the
      ' &H5A set above.
      Assert.Equal(&H5A, CInt(InPortB(&H351)))
      Assert.False(Form.BaseEdit.Enabled)
      Assert.False(Form.AIM32Edit.Enabled)
      Assert.True(Form.TestTimer.Enabled)
      Assert.Equal("Abort Test", Form.StartButton.Text)
      Form.StartButton.PerformClick()
      Assert.False(Form.TestTimer.Enabled)
      Assert.True(Form.BaseEdit.Enabled)
      Assert.True(Form.AIM32Edit.Enabled)
      Assert.Equal("Start Test", Form.StartButton.Text)
    End Using
  End Sub

  <Fact>
  Public Sub ScanShowsVoltsTimeoutsAndOnlyDifferentialRows()
    Using Form As Sample0Form = Shown(2048)
      Form.GainComboBox.SelectedIndex = 1
      Form.StartButton.PerformClick()
      Tick(Form)
      Assert.Equal({"2.5"}, VoltsShown(Form, 0, 31))
      OutPortB(Base, &H7F)
      Tick(Form)
      Assert.Equal({"A/D Timeout"}, VoltsShown(Form, 0, 31))
      OutPortB(Base, &H80)
      Form._EndOption_1.Checked = True
      Tick(Form)
      ' With _EndOption_1 the scan stops at channel 15, and gain index 1 adds 32.
      Assert.Equal(15 + 32, CInt(InPortB(AIM32)))
      Assert.Equal({"2.5"}, VoltsShown(Form, 0, 15))
      ' Rows 16 to 31 are not rescanned, so they keep the timeout text from the tick before.
      Assert.Equal({"A/D Timeout"}, VoltsShown(Form, 16, 31))
    End Using
  End Sub

  ' Rules the jobs rest on.

  <Fact>
  Public Sub GainOutsideTheListKeepsRange()
    Using Form As Sample0Form = Shown(2048)
      Form.GainComboBox.SelectedIndex = 2
      ' "10" is not in the list, so Gain follows the text while Range keeps the 64 from index 2.
      Form.GainComboBox.Text = "10"
      Raise(Form.GainComboBox, "OnSelectedIndexChanged")
      Assert.Equal(10.0, Form.Gain)
      Assert.Equal(64, Form.Range)
    End Using
  End Sub

  <Fact>
  Public Sub CountKeepsTwelveBits()
    ' &HF800 reads the same as 2048 at gain 1, so the form uses only the low twelve bits of the
    ' count (&H800).
    Using Form As Sample0Form = Shown(&HF800)
      Form.GainComboBox.SelectedIndex = 1
      Form.StartButton.PerformClick()
      Tick(Form)
      Assert.Equal("2.5", Form.VoltsLabels(0).Text)
    End Using
  End Sub

End Class
