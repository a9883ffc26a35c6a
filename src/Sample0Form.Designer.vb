Namespace Sample0
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Sample0Form
	Inherits System.Windows.Forms.Form

  <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
    MyBase.New()
    InitializeComponent()
  End Sub

  <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
    If Disposing Then
      If Not components Is Nothing Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(Disposing)
  End Sub

  Private components As System.ComponentModel.IContainer
  Public ToolTip1 As System.Windows.Forms.ToolTip
  Public WithEvents TestTimer As System.Windows.Forms.Timer
  Public WithEvents ExitButton As System.Windows.Forms.Button
  Public WithEvents Text1 As System.Windows.Forms.TextBox
  Public WithEvents _EndOption_1 As System.Windows.Forms.RadioButton
  Public WithEvents _EndOption_0 As System.Windows.Forms.RadioButton
  Public WithEvents EndGroup As System.Windows.Forms.GroupBox
  Public WithEvents GainComboBox As System.Windows.Forms.ComboBox
  Public WithEvents GainBox As System.Windows.Forms.GroupBox
  Public WithEvents AIM32Edit As System.Windows.Forms.TextBox
  Public WithEvents Hex2Label As System.Windows.Forms.Label
  Public WithEvents Frame1 As System.Windows.Forms.GroupBox
  Public WithEvents BaseEdit As System.Windows.Forms.TextBox
  Public WithEvents HexLabel As System.Windows.Forms.Label
  Public WithEvents AddrBox As System.Windows.Forms.GroupBox
  Public WithEvents StartButton As System.Windows.Forms.Button
  Public WithEvents _VoltsLabels_31 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_30 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_29 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_28 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_27 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_26 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_25 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_24 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_23 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_22 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_21 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_20 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_19 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_18 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_17 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_16 As System.Windows.Forms.Label
  Public WithEvents Volts2Label As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_31 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_30 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_29 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_28 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_27 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_26 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_25 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_24 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_23 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_22 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_21 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_20 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_19 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_18 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_17 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_16 As System.Windows.Forms.Label
  Public WithEvents Channel2Label As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_15 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_14 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_13 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_12 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_11 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_10 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_9 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_8 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_7 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_6 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_5 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_4 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_3 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_2 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_1 As System.Windows.Forms.Label
  Public WithEvents _VoltsLabels_0 As System.Windows.Forms.Label
  Public WithEvents VoltsLabel As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_15 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_14 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_13 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_12 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_11 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_10 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_9 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_8 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_7 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_6 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_5 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_4 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_3 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_2 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_1 As System.Windows.Forms.Label
  Public WithEvents _ChannelLabels_0 As System.Windows.Forms.Label
  Public WithEvents ChannelLabel As System.Windows.Forms.Label
  Public WithEvents ChannelBox As System.Windows.Forms.GroupBox
  Public WithEvents ChannelLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
  Public WithEvents EndOption As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
  Public WithEvents VoltsLabels As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
    Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Sample0Form))
    Me.components = New System.ComponentModel.Container
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
    Me.TestTimer = New System.Windows.Forms.Timer(components)
    Me.ExitButton = New System.Windows.Forms.Button
    Me.Text1 = New System.Windows.Forms.TextBox
    Me.EndGroup = New System.Windows.Forms.GroupBox
    Me._EndOption_1 = New System.Windows.Forms.RadioButton
    Me._EndOption_0 = New System.Windows.Forms.RadioButton
    Me.GainBox = New System.Windows.Forms.GroupBox
    Me.GainComboBox = New System.Windows.Forms.ComboBox
    Me.Frame1 = New System.Windows.Forms.GroupBox
    Me.AIM32Edit = New System.Windows.Forms.TextBox
    Me.Hex2Label = New System.Windows.Forms.Label
    Me.AddrBox = New System.Windows.Forms.GroupBox
    Me.BaseEdit = New System.Windows.Forms.TextBox
    Me.HexLabel = New System.Windows.Forms.Label
    Me.StartButton = New System.Windows.Forms.Button
    Me.ChannelBox = New System.Windows.Forms.GroupBox
    Me._VoltsLabels_31 = New System.Windows.Forms.Label
    Me._VoltsLabels_30 = New System.Windows.Forms.Label
    Me._VoltsLabels_29 = New System.Windows.Forms.Label
    Me._VoltsLabels_28 = New System.Windows.Forms.Label
    Me._VoltsLabels_27 = New System.Windows.Forms.Label
    Me._VoltsLabels_26 = New System.Windows.Forms.Label
    Me._VoltsLabels_25 = New System.Windows.Forms.Label
    Me._VoltsLabels_24 = New System.Windows.Forms.Label
    Me._VoltsLabels_23 = New System.Windows.Forms.Label
    Me._VoltsLabels_22 = New System.Windows.Forms.Label
    Me._VoltsLabels_21 = New System.Windows.Forms.Label
    Me._VoltsLabels_20 = New System.Windows.Forms.Label
    Me._VoltsLabels_19 = New System.Windows.Forms.Label
    Me._VoltsLabels_18 = New System.Windows.Forms.Label
    Me._VoltsLabels_17 = New System.Windows.Forms.Label
    Me._VoltsLabels_16 = New System.Windows.Forms.Label
    Me.Volts2Label = New System.Windows.Forms.Label
    Me._ChannelLabels_31 = New System.Windows.Forms.Label
    Me._ChannelLabels_30 = New System.Windows.Forms.Label
    Me._ChannelLabels_29 = New System.Windows.Forms.Label
    Me._ChannelLabels_28 = New System.Windows.Forms.Label
    Me._ChannelLabels_27 = New System.Windows.Forms.Label
    Me._ChannelLabels_26 = New System.Windows.Forms.Label
    Me._ChannelLabels_25 = New System.Windows.Forms.Label
    Me._ChannelLabels_24 = New System.Windows.Forms.Label
    Me._ChannelLabels_23 = New System.Windows.Forms.Label
    Me._ChannelLabels_22 = New System.Windows.Forms.Label
    Me._ChannelLabels_21 = New System.Windows.Forms.Label
    Me._ChannelLabels_20 = New System.Windows.Forms.Label
    Me._ChannelLabels_19 = New System.Windows.Forms.Label
    Me._ChannelLabels_18 = New System.Windows.Forms.Label
    Me._ChannelLabels_17 = New System.Windows.Forms.Label
    Me._ChannelLabels_16 = New System.Windows.Forms.Label
    Me.Channel2Label = New System.Windows.Forms.Label
    Me._VoltsLabels_15 = New System.Windows.Forms.Label
    Me._VoltsLabels_14 = New System.Windows.Forms.Label
    Me._VoltsLabels_13 = New System.Windows.Forms.Label
    Me._VoltsLabels_12 = New System.Windows.Forms.Label
    Me._VoltsLabels_11 = New System.Windows.Forms.Label
    Me._VoltsLabels_10 = New System.Windows.Forms.Label
    Me._VoltsLabels_9 = New System.Windows.Forms.Label
    Me._VoltsLabels_8 = New System.Windows.Forms.Label
    Me._VoltsLabels_7 = New System.Windows.Forms.Label
    Me._VoltsLabels_6 = New System.Windows.Forms.Label
    Me._VoltsLabels_5 = New System.Windows.Forms.Label
    Me._VoltsLabels_4 = New System.Windows.Forms.Label
    Me._VoltsLabels_3 = New System.Windows.Forms.Label
    Me._VoltsLabels_2 = New System.Windows.Forms.Label
    Me._VoltsLabels_1 = New System.Windows.Forms.Label
    Me._VoltsLabels_0 = New System.Windows.Forms.Label
    Me.VoltsLabel = New System.Windows.Forms.Label
    Me._ChannelLabels_15 = New System.Windows.Forms.Label
    Me._ChannelLabels_14 = New System.Windows.Forms.Label
    Me._ChannelLabels_13 = New System.Windows.Forms.Label
    Me._ChannelLabels_12 = New System.Windows.Forms.Label
    Me._ChannelLabels_11 = New System.Windows.Forms.Label
    Me._ChannelLabels_10 = New System.Windows.Forms.Label
    Me._ChannelLabels_9 = New System.Windows.Forms.Label
    Me._ChannelLabels_8 = New System.Windows.Forms.Label
    Me._ChannelLabels_7 = New System.Windows.Forms.Label
    Me._ChannelLabels_6 = New System.Windows.Forms.Label
    Me._ChannelLabels_5 = New System.Windows.Forms.Label
    Me._ChannelLabels_4 = New System.Windows.Forms.Label
    Me._ChannelLabels_3 = New System.Windows.Forms.Label
    Me._ChannelLabels_2 = New System.Windows.Forms.Label
    Me._ChannelLabels_1 = New System.Windows.Forms.Label
    Me._ChannelLabels_0 = New System.Windows.Forms.Label
    Me.ChannelLabel = New System.Windows.Forms.Label
    Me.ChannelLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.EndOption = New Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray(Me.components)
    Me.VoltsLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
    Me.EndGroup.SuspendLayout()
    Me.GainBox.SuspendLayout()
    Me.Frame1.SuspendLayout()
    Me.AddrBox.SuspendLayout()
    Me.ChannelBox.SuspendLayout()
    Me.SuspendLayout()
    '
    'ToolTip1
    '
    Me.ToolTip1.Active = True
    CType(Me.ChannelLabels, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EndOption, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.VoltsLabels, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Text = "104-AIM-32 Sample 0"
    Me.ClientSize = New System.Drawing.Size(633, 449)
    Me.Location = New System.Drawing.Point(308, 333)
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
    Me.ControlBox = True
    Me.Enabled = True
    Me.KeyPreview = False
    Me.MaximizeBox = True
    Me.MinimizeBox = True
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ShowInTaskbar = True
    Me.HelpButton = False
    Me.WindowState = System.Windows.Forms.FormWindowState.Normal
    Me.Name = "Sample0Form"
    Me.TestTimer.Enabled = False
    Me.TestTimer.Interval = 500
    Me.ExitButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.ExitButton.Text = "E&xit"
    Me.ExitButton.Size = New System.Drawing.Size(65, 25)
    Me.ExitButton.Location = New System.Drawing.Point(560, 136)
    Me.ExitButton.TabIndex = 82
    Me.ExitButton.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ExitButton.BackColor = System.Drawing.SystemColors.Control
    Me.ExitButton.CausesValidation = True
    Me.ExitButton.Enabled = True
    Me.ExitButton.ForeColor = System.Drawing.SystemColors.ControlText
    Me.ExitButton.Cursor = System.Windows.Forms.Cursors.Default
    Me.ExitButton.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ExitButton.TabStop = True
    Me.ExitButton.Name = "ExitButton"
    Me.Text1.AutoSize = False
    Me.Text1.Size = New System.Drawing.Size(257, 273)
    Me.Text1.Location = New System.Drawing.Point(368, 168)
    Me.Text1.ReadOnly = True
    Me.Text1.Multiline = True
    Me.Text1.TabIndex = 81
    Me.Text1.Text = "Instructions:" & ChrW(13) & ChrW(10) & "Enter the correct base address for the 104-AIO12-8 in the ap" & _
        "popiate edit box." & ChrW(13) & ChrW(10) & "Enter the correct base address for the 104-AIM-32 in the approp" & _
        "riate edit box." & ChrW(13) & ChrW(10) & ChrW(13) & ChrW(10) & "Select the Gain, Mode and Single Ended or Differential that you want, then c" & _
        "lick the ""Start"" button." & ChrW(13) & ChrW(10)
    Me.Text1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Text1.AcceptsReturn = True
    Me.Text1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
    Me.Text1.BackColor = System.Drawing.SystemColors.Window
    Me.Text1.CausesValidation = True
    Me.Text1.Enabled = True
    Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
    Me.Text1.HideSelection = True
    Me.Text1.MaxLength = 0
    Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.Text1.TabStop = True
    Me.Text1.Visible = True
    Me.Text1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.Text1.Name = "Text1"
    Me.EndGroup.Text = "S.E./Diff."
    Me.EndGroup.Size = New System.Drawing.Size(97, 57)
    Me.EndGroup.Location = New System.Drawing.Point(528, 72)
    Me.EndGroup.TabIndex = 78
    Me.EndGroup.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.EndGroup.BackColor = System.Drawing.SystemColors.Control
    Me.EndGroup.Enabled = True
    Me.EndGroup.ForeColor = System.Drawing.SystemColors.ControlText
    Me.EndGroup.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.EndGroup.Visible = True
    Me.EndGroup.Name = "EndGroup"
    Me._EndOption_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me._EndOption_1.Text = "Differential"
    Me._EndOption_1.Size = New System.Drawing.Size(81, 13)
    Me._EndOption_1.Location = New System.Drawing.Point(6, 34)
    Me._EndOption_1.TabIndex = 80
    Me._EndOption_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._EndOption_1.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me._EndOption_1.BackColor = System.Drawing.SystemColors.Control
    Me._EndOption_1.CausesValidation = True
    Me._EndOption_1.Enabled = True
    Me._EndOption_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me._EndOption_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._EndOption_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._EndOption_1.Appearance = System.Windows.Forms.Appearance.Normal
    Me._EndOption_1.TabStop = True
    Me._EndOption_1.Checked = False
    Me._EndOption_1.Visible = True
    Me._EndOption_1.Name = "_EndOption_1"
    Me._EndOption_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me._EndOption_0.Text = "Single Ended"
    Me._EndOption_0.Size = New System.Drawing.Size(89, 17)
    Me._EndOption_0.Location = New System.Drawing.Point(6, 16)
    Me._EndOption_0.TabIndex = 79
    Me._EndOption_0.Checked = True
    Me._EndOption_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._EndOption_0.CheckAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me._EndOption_0.BackColor = System.Drawing.SystemColors.Control
    Me._EndOption_0.CausesValidation = True
    Me._EndOption_0.Enabled = True
    Me._EndOption_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._EndOption_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._EndOption_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._EndOption_0.Appearance = System.Windows.Forms.Appearance.Normal
    Me._EndOption_0.TabStop = True
    Me._EndOption_0.Visible = True
    Me._EndOption_0.Name = "_EndOption_0"
    Me.GainBox.Text = "Gain"
    Me.GainBox.Size = New System.Drawing.Size(97, 57)
    Me.GainBox.Location = New System.Drawing.Point(528, 8)
    Me.GainBox.TabIndex = 76
    Me.GainBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GainBox.BackColor = System.Drawing.SystemColors.Control
    Me.GainBox.Enabled = True
    Me.GainBox.ForeColor = System.Drawing.SystemColors.ControlText
    Me.GainBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.GainBox.Visible = True
    Me.GainBox.Name = "GainBox"
    Me.GainComboBox.Size = New System.Drawing.Size(65, 21)
    Me.GainComboBox.Location = New System.Drawing.Point(16, 24)
    Me.GainComboBox.Items.AddRange(New Object(){"0.5", "1", "2", "50", "100", "200"})
    Me.GainComboBox.TabIndex = 77
    Me.GainComboBox.Text = "0.5"
    Me.GainComboBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.GainComboBox.BackColor = System.Drawing.SystemColors.Window
    Me.GainComboBox.CausesValidation = True
    Me.GainComboBox.Enabled = True
    Me.GainComboBox.ForeColor = System.Drawing.SystemColors.WindowText
    Me.GainComboBox.IntegralHeight = True
    Me.GainComboBox.Cursor = System.Windows.Forms.Cursors.Default
    Me.GainComboBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.GainComboBox.Sorted = False
    Me.GainComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
    Me.GainComboBox.TabStop = True
    Me.GainComboBox.Visible = True
    Me.GainComboBox.Name = "GainComboBox"
    Me.Frame1.Text = "Address for 104-AIM-32"
    Me.Frame1.Size = New System.Drawing.Size(145, 57)
    Me.Frame1.Location = New System.Drawing.Point(368, 72)
    Me.Frame1.TabIndex = 73
    Me.Frame1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Enabled = True
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Visible = True
    Me.Frame1.Name = "Frame1"
    Me.AIM32Edit.AutoSize = False
    Me.AIM32Edit.Size = New System.Drawing.Size(81, 21)
    Me.AIM32Edit.Location = New System.Drawing.Point(48, 24)
    Me.AIM32Edit.TabIndex = 74
    Me.AIM32Edit.Text = "320"
    Me.AIM32Edit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AIM32Edit.AcceptsReturn = True
    Me.AIM32Edit.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
    Me.AIM32Edit.BackColor = System.Drawing.SystemColors.Window
    Me.AIM32Edit.CausesValidation = True
    Me.AIM32Edit.Enabled = True
    Me.AIM32Edit.ForeColor = System.Drawing.SystemColors.WindowText
    Me.AIM32Edit.HideSelection = True
    Me.AIM32Edit.ReadOnly = False
    Me.AIM32Edit.MaxLength = 0
    Me.AIM32Edit.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.AIM32Edit.Multiline = False
    Me.AIM32Edit.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.AIM32Edit.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.AIM32Edit.TabStop = True
    Me.AIM32Edit.Visible = True
    Me.AIM32Edit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.AIM32Edit.Name = "AIM32Edit"
    Me.Hex2Label.Text = "Hex:"
    Me.Hex2Label.Size = New System.Drawing.Size(22, 21)
    Me.Hex2Label.Location = New System.Drawing.Point(24, 24)
    Me.Hex2Label.TabIndex = 75
    Me.Hex2Label.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Hex2Label.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.Hex2Label.BackColor = System.Drawing.SystemColors.Control
    Me.Hex2Label.Enabled = True
    Me.Hex2Label.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Hex2Label.Cursor = System.Windows.Forms.Cursors.Default
    Me.Hex2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Hex2Label.UseMnemonic = True
    Me.Hex2Label.Visible = True
    Me.Hex2Label.AutoSize = False
    Me.Hex2Label.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.Hex2Label.Name = "Hex2Label"
    Me.AddrBox.Text = "Address for 104 Card"
    Me.AddrBox.Size = New System.Drawing.Size(145, 57)
    Me.AddrBox.Location = New System.Drawing.Point(368, 8)
    Me.AddrBox.TabIndex = 70
    Me.AddrBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.AddrBox.BackColor = System.Drawing.SystemColors.Control
    Me.AddrBox.Enabled = True
    Me.AddrBox.ForeColor = System.Drawing.SystemColors.ControlText
    Me.AddrBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.AddrBox.Visible = True
    Me.AddrBox.Name = "AddrBox"
    Me.BaseEdit.AutoSize = False
    Me.BaseEdit.Size = New System.Drawing.Size(81, 21)
    Me.BaseEdit.Location = New System.Drawing.Point(48, 24)
    Me.BaseEdit.TabIndex = 72
    Me.BaseEdit.Text = "300"
    Me.BaseEdit.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.BaseEdit.AcceptsReturn = True
    Me.BaseEdit.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
    Me.BaseEdit.BackColor = System.Drawing.SystemColors.Window
    Me.BaseEdit.CausesValidation = True
    Me.BaseEdit.Enabled = True
    Me.BaseEdit.ForeColor = System.Drawing.SystemColors.WindowText
    Me.BaseEdit.HideSelection = True
    Me.BaseEdit.ReadOnly = False
    Me.BaseEdit.MaxLength = 0
    Me.BaseEdit.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.BaseEdit.Multiline = False
    Me.BaseEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.BaseEdit.ScrollBars = System.Windows.Forms.ScrollBars.None
    Me.BaseEdit.TabStop = True
    Me.BaseEdit.Visible = True
    Me.BaseEdit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.BaseEdit.Name = "BaseEdit"
    Me.HexLabel.Text = "Hex:"
    Me.HexLabel.Size = New System.Drawing.Size(22, 21)
    Me.HexLabel.Location = New System.Drawing.Point(24, 24)
    Me.HexLabel.TabIndex = 71
    Me.HexLabel.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.HexLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.HexLabel.BackColor = System.Drawing.SystemColors.Control
    Me.HexLabel.Enabled = True
    Me.HexLabel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.HexLabel.Cursor = System.Windows.Forms.Cursors.Default
    Me.HexLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.HexLabel.UseMnemonic = True
    Me.HexLabel.Visible = True
    Me.HexLabel.AutoSize = False
    Me.HexLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.HexLabel.Name = "HexLabel"
    Me.StartButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.StartButton.Text = "&Start"
    Me.StartButton.Size = New System.Drawing.Size(65, 25)
    Me.StartButton.Location = New System.Drawing.Point(480, 136)
    Me.StartButton.TabIndex = 69
    Me.StartButton.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.StartButton.BackColor = System.Drawing.SystemColors.Control
    Me.StartButton.CausesValidation = True
    Me.StartButton.Enabled = True
    Me.StartButton.ForeColor = System.Drawing.SystemColors.ControlText
    Me.StartButton.Cursor = System.Windows.Forms.Cursors.Default
    Me.StartButton.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.StartButton.TabStop = True
    Me.StartButton.Name = "StartButton"
    Me.ChannelBox.Text = "Output"
    Me.ChannelBox.Size = New System.Drawing.Size(353, 433)
    Me.ChannelBox.Location = New System.Drawing.Point(8, 8)
    Me.ChannelBox.TabIndex = 0
    Me.ChannelBox.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ChannelBox.BackColor = System.Drawing.SystemColors.Control
    Me.ChannelBox.Enabled = True
    Me.ChannelBox.ForeColor = System.Drawing.SystemColors.ControlText
    Me.ChannelBox.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ChannelBox.Visible = True
    Me.ChannelBox.Name = "ChannelBox"
    Me._VoltsLabels_31.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_31.Location = New System.Drawing.Point(256, 408)
    Me._VoltsLabels_31.TabIndex = 68
    Me._VoltsLabels_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_31.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_31.Enabled = True
    Me._VoltsLabels_31.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_31.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_31.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_31.UseMnemonic = True
    Me._VoltsLabels_31.Visible = True
    Me._VoltsLabels_31.AutoSize = False
    Me._VoltsLabels_31.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_31.Name = "_VoltsLabels_31"
    Me._VoltsLabels_30.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_30.Location = New System.Drawing.Point(256, 384)
    Me._VoltsLabels_30.TabIndex = 67
    Me._VoltsLabels_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_30.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_30.Enabled = True
    Me._VoltsLabels_30.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_30.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_30.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_30.UseMnemonic = True
    Me._VoltsLabels_30.Visible = True
    Me._VoltsLabels_30.AutoSize = False
    Me._VoltsLabels_30.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_30.Name = "_VoltsLabels_30"
    Me._VoltsLabels_29.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_29.Location = New System.Drawing.Point(256, 360)
    Me._VoltsLabels_29.TabIndex = 66
    Me._VoltsLabels_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_29.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_29.Enabled = True
    Me._VoltsLabels_29.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_29.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_29.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_29.UseMnemonic = True
    Me._VoltsLabels_29.Visible = True
    Me._VoltsLabels_29.AutoSize = False
    Me._VoltsLabels_29.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_29.Name = "_VoltsLabels_29"
    Me._VoltsLabels_28.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_28.Location = New System.Drawing.Point(256, 336)
    Me._VoltsLabels_28.TabIndex = 65
    Me._VoltsLabels_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_28.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_28.Enabled = True
    Me._VoltsLabels_28.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_28.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_28.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_28.UseMnemonic = True
    Me._VoltsLabels_28.Visible = True
    Me._VoltsLabels_28.AutoSize = False
    Me._VoltsLabels_28.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_28.Name = "_VoltsLabels_28"
    Me._VoltsLabels_27.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_27.Location = New System.Drawing.Point(256, 312)
    Me._VoltsLabels_27.TabIndex = 64
    Me._VoltsLabels_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_27.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_27.Enabled = True
    Me._VoltsLabels_27.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_27.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_27.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_27.UseMnemonic = True
    Me._VoltsLabels_27.Visible = True
    Me._VoltsLabels_27.AutoSize = False
    Me._VoltsLabels_27.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_27.Name = "_VoltsLabels_27"
    Me._VoltsLabels_26.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_26.Location = New System.Drawing.Point(256, 288)
    Me._VoltsLabels_26.TabIndex = 63
    Me._VoltsLabels_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_26.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_26.Enabled = True
    Me._VoltsLabels_26.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_26.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_26.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_26.UseMnemonic = True
    Me._VoltsLabels_26.Visible = True
    Me._VoltsLabels_26.AutoSize = False
    Me._VoltsLabels_26.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_26.Name = "_VoltsLabels_26"
    Me._VoltsLabels_25.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_25.Location = New System.Drawing.Point(256, 264)
    Me._VoltsLabels_25.TabIndex = 62
    Me._VoltsLabels_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_25.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_25.Enabled = True
    Me._VoltsLabels_25.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_25.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_25.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_25.UseMnemonic = True
    Me._VoltsLabels_25.Visible = True
    Me._VoltsLabels_25.AutoSize = False
    Me._VoltsLabels_25.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_25.Name = "_VoltsLabels_25"
    Me._VoltsLabels_24.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_24.Location = New System.Drawing.Point(256, 240)
    Me._VoltsLabels_24.TabIndex = 61
    Me._VoltsLabels_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_24.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_24.Enabled = True
    Me._VoltsLabels_24.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_24.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_24.UseMnemonic = True
    Me._VoltsLabels_24.Visible = True
    Me._VoltsLabels_24.AutoSize = False
    Me._VoltsLabels_24.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_24.Name = "_VoltsLabels_24"
    Me._VoltsLabels_23.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_23.Location = New System.Drawing.Point(256, 216)
    Me._VoltsLabels_23.TabIndex = 60
    Me._VoltsLabels_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_23.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_23.Enabled = True
    Me._VoltsLabels_23.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_23.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_23.UseMnemonic = True
    Me._VoltsLabels_23.Visible = True
    Me._VoltsLabels_23.AutoSize = False
    Me._VoltsLabels_23.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_23.Name = "_VoltsLabels_23"
    Me._VoltsLabels_22.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_22.Location = New System.Drawing.Point(256, 192)
    Me._VoltsLabels_22.TabIndex = 59
    Me._VoltsLabels_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_22.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_22.Enabled = True
    Me._VoltsLabels_22.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_22.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_22.UseMnemonic = True
    Me._VoltsLabels_22.Visible = True
    Me._VoltsLabels_22.AutoSize = False
    Me._VoltsLabels_22.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_22.Name = "_VoltsLabels_22"
    Me._VoltsLabels_21.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_21.Location = New System.Drawing.Point(256, 168)
    Me._VoltsLabels_21.TabIndex = 58
    Me._VoltsLabels_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_21.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_21.Enabled = True
    Me._VoltsLabels_21.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_21.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_21.UseMnemonic = True
    Me._VoltsLabels_21.Visible = True
    Me._VoltsLabels_21.AutoSize = False
    Me._VoltsLabels_21.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_21.Name = "_VoltsLabels_21"
    Me._VoltsLabels_20.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_20.Location = New System.Drawing.Point(256, 144)
    Me._VoltsLabels_20.TabIndex = 57
    Me._VoltsLabels_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_20.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_20.Enabled = True
    Me._VoltsLabels_20.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_20.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_20.UseMnemonic = True
    Me._VoltsLabels_20.Visible = True
    Me._VoltsLabels_20.AutoSize = False
    Me._VoltsLabels_20.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_20.Name = "_VoltsLabels_20"
    Me._VoltsLabels_19.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_19.Location = New System.Drawing.Point(256, 120)
    Me._VoltsLabels_19.TabIndex = 56
    Me._VoltsLabels_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_19.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_19.Enabled = True
    Me._VoltsLabels_19.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_19.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_19.UseMnemonic = True
    Me._VoltsLabels_19.Visible = True
    Me._VoltsLabels_19.AutoSize = False
    Me._VoltsLabels_19.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_19.Name = "_VoltsLabels_19"
    Me._VoltsLabels_18.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_18.Location = New System.Drawing.Point(256, 96)
    Me._VoltsLabels_18.TabIndex = 55
    Me._VoltsLabels_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_18.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_18.Enabled = True
    Me._VoltsLabels_18.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_18.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_18.UseMnemonic = True
    Me._VoltsLabels_18.Visible = True
    Me._VoltsLabels_18.AutoSize = False
    Me._VoltsLabels_18.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_18.Name = "_VoltsLabels_18"
    Me._VoltsLabels_17.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_17.Location = New System.Drawing.Point(256, 72)
    Me._VoltsLabels_17.TabIndex = 54
    Me._VoltsLabels_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_17.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_17.Enabled = True
    Me._VoltsLabels_17.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_17.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_17.UseMnemonic = True
    Me._VoltsLabels_17.Visible = True
    Me._VoltsLabels_17.AutoSize = False
    Me._VoltsLabels_17.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_17.Name = "_VoltsLabels_17"
    Me._VoltsLabels_16.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_16.Location = New System.Drawing.Point(256, 48)
    Me._VoltsLabels_16.TabIndex = 53
    Me._VoltsLabels_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_16.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_16.Enabled = True
    Me._VoltsLabels_16.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_16.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_16.UseMnemonic = True
    Me._VoltsLabels_16.Visible = True
    Me._VoltsLabels_16.AutoSize = False
    Me._VoltsLabels_16.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_16.Name = "_VoltsLabels_16"
    Me.Volts2Label.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Volts2Label.Text = "Volts"
    Me.Volts2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Volts2Label.Size = New System.Drawing.Size(77, 13)
    Me.Volts2Label.Location = New System.Drawing.Point(256, 24)
    Me.Volts2Label.TabIndex = 52
    Me.Volts2Label.BackColor = System.Drawing.SystemColors.Control
    Me.Volts2Label.Enabled = True
    Me.Volts2Label.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Volts2Label.Cursor = System.Windows.Forms.Cursors.Default
    Me.Volts2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Volts2Label.UseMnemonic = True
    Me.Volts2Label.Visible = True
    Me.Volts2Label.AutoSize = False
    Me.Volts2Label.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.Volts2Label.Name = "Volts2Label"
    Me._ChannelLabels_31.Text = "Channel 31"
    Me._ChannelLabels_31.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_31.Location = New System.Drawing.Point(176, 408)
    Me._ChannelLabels_31.TabIndex = 51
    Me._ChannelLabels_31.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_31.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_31.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_31.Enabled = True
    Me._ChannelLabels_31.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_31.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_31.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_31.UseMnemonic = True
    Me._ChannelLabels_31.Visible = True
    Me._ChannelLabels_31.AutoSize = False
    Me._ChannelLabels_31.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_31.Name = "_ChannelLabels_31"
    Me._ChannelLabels_30.Text = "Channel 30"
    Me._ChannelLabels_30.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_30.Location = New System.Drawing.Point(176, 384)
    Me._ChannelLabels_30.TabIndex = 50
    Me._ChannelLabels_30.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_30.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_30.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_30.Enabled = True
    Me._ChannelLabels_30.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_30.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_30.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_30.UseMnemonic = True
    Me._ChannelLabels_30.Visible = True
    Me._ChannelLabels_30.AutoSize = False
    Me._ChannelLabels_30.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_30.Name = "_ChannelLabels_30"
    Me._ChannelLabels_29.Text = "Channel 29"
    Me._ChannelLabels_29.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_29.Location = New System.Drawing.Point(176, 360)
    Me._ChannelLabels_29.TabIndex = 49
    Me._ChannelLabels_29.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_29.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_29.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_29.Enabled = True
    Me._ChannelLabels_29.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_29.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_29.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_29.UseMnemonic = True
    Me._ChannelLabels_29.Visible = True
    Me._ChannelLabels_29.AutoSize = False
    Me._ChannelLabels_29.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_29.Name = "_ChannelLabels_29"
    Me._ChannelLabels_28.Text = "Channel 28"
    Me._ChannelLabels_28.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_28.Location = New System.Drawing.Point(176, 336)
    Me._ChannelLabels_28.TabIndex = 48
    Me._ChannelLabels_28.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_28.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_28.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_28.Enabled = True
    Me._ChannelLabels_28.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_28.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_28.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_28.UseMnemonic = True
    Me._ChannelLabels_28.Visible = True
    Me._ChannelLabels_28.AutoSize = False
    Me._ChannelLabels_28.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_28.Name = "_ChannelLabels_28"
    Me._ChannelLabels_27.Text = "Channel 27"
    Me._ChannelLabels_27.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_27.Location = New System.Drawing.Point(176, 312)
    Me._ChannelLabels_27.TabIndex = 47
    Me._ChannelLabels_27.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_27.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_27.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_27.Enabled = True
    Me._ChannelLabels_27.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_27.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_27.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_27.UseMnemonic = True
    Me._ChannelLabels_27.Visible = True
    Me._ChannelLabels_27.AutoSize = False
    Me._ChannelLabels_27.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_27.Name = "_ChannelLabels_27"
    Me._ChannelLabels_26.Text = "Channel 26"
    Me._ChannelLabels_26.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_26.Location = New System.Drawing.Point(176, 288)
    Me._ChannelLabels_26.TabIndex = 46
    Me._ChannelLabels_26.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_26.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_26.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_26.Enabled = True
    Me._ChannelLabels_26.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_26.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_26.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_26.UseMnemonic = True
    Me._ChannelLabels_26.Visible = True
    Me._ChannelLabels_26.AutoSize = False
    Me._ChannelLabels_26.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_26.Name = "_ChannelLabels_26"
    Me._ChannelLabels_25.Text = "Channel 25"
    Me._ChannelLabels_25.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_25.Location = New System.Drawing.Point(176, 264)
    Me._ChannelLabels_25.TabIndex = 45
    Me._ChannelLabels_25.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_25.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_25.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_25.Enabled = True
    Me._ChannelLabels_25.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_25.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_25.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_25.UseMnemonic = True
    Me._ChannelLabels_25.Visible = True
    Me._ChannelLabels_25.AutoSize = False
    Me._ChannelLabels_25.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_25.Name = "_ChannelLabels_25"
    Me._ChannelLabels_24.Text = "Channel 24"
    Me._ChannelLabels_24.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_24.Location = New System.Drawing.Point(176, 240)
    Me._ChannelLabels_24.TabIndex = 44
    Me._ChannelLabels_24.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_24.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_24.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_24.Enabled = True
    Me._ChannelLabels_24.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_24.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_24.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_24.UseMnemonic = True
    Me._ChannelLabels_24.Visible = True
    Me._ChannelLabels_24.AutoSize = False
    Me._ChannelLabels_24.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_24.Name = "_ChannelLabels_24"
    Me._ChannelLabels_23.Text = "Channel 23"
    Me._ChannelLabels_23.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_23.Location = New System.Drawing.Point(176, 216)
    Me._ChannelLabels_23.TabIndex = 43
    Me._ChannelLabels_23.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_23.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_23.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_23.Enabled = True
    Me._ChannelLabels_23.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_23.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_23.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_23.UseMnemonic = True
    Me._ChannelLabels_23.Visible = True
    Me._ChannelLabels_23.AutoSize = False
    Me._ChannelLabels_23.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_23.Name = "_ChannelLabels_23"
    Me._ChannelLabels_22.Text = "Channel 22"
    Me._ChannelLabels_22.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_22.Location = New System.Drawing.Point(176, 192)
    Me._ChannelLabels_22.TabIndex = 42
    Me._ChannelLabels_22.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_22.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_22.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_22.Enabled = True
    Me._ChannelLabels_22.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_22.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_22.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_22.UseMnemonic = True
    Me._ChannelLabels_22.Visible = True
    Me._ChannelLabels_22.AutoSize = False
    Me._ChannelLabels_22.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_22.Name = "_ChannelLabels_22"
    Me._ChannelLabels_21.Text = "Channel 21"
    Me._ChannelLabels_21.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_21.Location = New System.Drawing.Point(176, 168)
    Me._ChannelLabels_21.TabIndex = 41
    Me._ChannelLabels_21.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_21.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_21.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_21.Enabled = True
    Me._ChannelLabels_21.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_21.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_21.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_21.UseMnemonic = True
    Me._ChannelLabels_21.Visible = True
    Me._ChannelLabels_21.AutoSize = False
    Me._ChannelLabels_21.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_21.Name = "_ChannelLabels_21"
    Me._ChannelLabels_20.Text = "Channel 20"
    Me._ChannelLabels_20.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_20.Location = New System.Drawing.Point(176, 144)
    Me._ChannelLabels_20.TabIndex = 40
    Me._ChannelLabels_20.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_20.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_20.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_20.Enabled = True
    Me._ChannelLabels_20.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_20.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_20.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_20.UseMnemonic = True
    Me._ChannelLabels_20.Visible = True
    Me._ChannelLabels_20.AutoSize = False
    Me._ChannelLabels_20.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_20.Name = "_ChannelLabels_20"
    Me._ChannelLabels_19.Text = "Channel 19"
    Me._ChannelLabels_19.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_19.Location = New System.Drawing.Point(176, 120)
    Me._ChannelLabels_19.TabIndex = 39
    Me._ChannelLabels_19.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_19.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_19.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_19.Enabled = True
    Me._ChannelLabels_19.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_19.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_19.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_19.UseMnemonic = True
    Me._ChannelLabels_19.Visible = True
    Me._ChannelLabels_19.AutoSize = False
    Me._ChannelLabels_19.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_19.Name = "_ChannelLabels_19"
    Me._ChannelLabels_18.Text = "Channel 18"
    Me._ChannelLabels_18.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_18.Location = New System.Drawing.Point(176, 96)
    Me._ChannelLabels_18.TabIndex = 38
    Me._ChannelLabels_18.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_18.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_18.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_18.Enabled = True
    Me._ChannelLabels_18.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_18.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_18.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_18.UseMnemonic = True
    Me._ChannelLabels_18.Visible = True
    Me._ChannelLabels_18.AutoSize = False
    Me._ChannelLabels_18.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_18.Name = "_ChannelLabels_18"
    Me._ChannelLabels_17.Text = "Channel 17"
    Me._ChannelLabels_17.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_17.Location = New System.Drawing.Point(176, 72)
    Me._ChannelLabels_17.TabIndex = 37
    Me._ChannelLabels_17.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_17.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_17.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_17.Enabled = True
    Me._ChannelLabels_17.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_17.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_17.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_17.UseMnemonic = True
    Me._ChannelLabels_17.Visible = True
    Me._ChannelLabels_17.AutoSize = False
    Me._ChannelLabels_17.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_17.Name = "_ChannelLabels_17"
    Me._ChannelLabels_16.Text = "Channel 16"
    Me._ChannelLabels_16.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_16.Location = New System.Drawing.Point(176, 48)
    Me._ChannelLabels_16.TabIndex = 36
    Me._ChannelLabels_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_16.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_16.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_16.Enabled = True
    Me._ChannelLabels_16.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_16.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_16.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_16.UseMnemonic = True
    Me._ChannelLabels_16.Visible = True
    Me._ChannelLabels_16.AutoSize = False
    Me._ChannelLabels_16.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_16.Name = "_ChannelLabels_16"
    Me.Channel2Label.Text = "Channel"
    Me.Channel2Label.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Channel2Label.Size = New System.Drawing.Size(47, 13)
    Me.Channel2Label.Location = New System.Drawing.Point(176, 24)
    Me.Channel2Label.TabIndex = 35
    Me.Channel2Label.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.Channel2Label.BackColor = System.Drawing.SystemColors.Control
    Me.Channel2Label.Enabled = True
    Me.Channel2Label.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Channel2Label.Cursor = System.Windows.Forms.Cursors.Default
    Me.Channel2Label.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Channel2Label.UseMnemonic = True
    Me.Channel2Label.Visible = True
    Me.Channel2Label.AutoSize = False
    Me.Channel2Label.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.Channel2Label.Name = "Channel2Label"
    Me._VoltsLabels_15.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_15.Location = New System.Drawing.Point(88, 408)
    Me._VoltsLabels_15.TabIndex = 34
    Me._VoltsLabels_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_15.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_15.Enabled = True
    Me._VoltsLabels_15.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_15.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_15.UseMnemonic = True
    Me._VoltsLabels_15.Visible = True
    Me._VoltsLabels_15.AutoSize = False
    Me._VoltsLabels_15.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_15.Name = "_VoltsLabels_15"
    Me._VoltsLabels_14.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_14.Location = New System.Drawing.Point(88, 384)
    Me._VoltsLabels_14.TabIndex = 33
    Me._VoltsLabels_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_14.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_14.Enabled = True
    Me._VoltsLabels_14.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_14.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_14.UseMnemonic = True
    Me._VoltsLabels_14.Visible = True
    Me._VoltsLabels_14.AutoSize = False
    Me._VoltsLabels_14.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_14.Name = "_VoltsLabels_14"
    Me._VoltsLabels_13.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_13.Location = New System.Drawing.Point(88, 360)
    Me._VoltsLabels_13.TabIndex = 32
    Me._VoltsLabels_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_13.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_13.Enabled = True
    Me._VoltsLabels_13.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_13.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_13.UseMnemonic = True
    Me._VoltsLabels_13.Visible = True
    Me._VoltsLabels_13.AutoSize = False
    Me._VoltsLabels_13.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_13.Name = "_VoltsLabels_13"
    Me._VoltsLabels_12.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_12.Location = New System.Drawing.Point(88, 336)
    Me._VoltsLabels_12.TabIndex = 31
    Me._VoltsLabels_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_12.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_12.Enabled = True
    Me._VoltsLabels_12.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_12.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_12.UseMnemonic = True
    Me._VoltsLabels_12.Visible = True
    Me._VoltsLabels_12.AutoSize = False
    Me._VoltsLabels_12.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_12.Name = "_VoltsLabels_12"
    Me._VoltsLabels_11.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_11.Location = New System.Drawing.Point(88, 312)
    Me._VoltsLabels_11.TabIndex = 30
    Me._VoltsLabels_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_11.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_11.Enabled = True
    Me._VoltsLabels_11.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_11.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_11.UseMnemonic = True
    Me._VoltsLabels_11.Visible = True
    Me._VoltsLabels_11.AutoSize = False
    Me._VoltsLabels_11.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_11.Name = "_VoltsLabels_11"
    Me._VoltsLabels_10.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_10.Location = New System.Drawing.Point(88, 288)
    Me._VoltsLabels_10.TabIndex = 29
    Me._VoltsLabels_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_10.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_10.Enabled = True
    Me._VoltsLabels_10.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_10.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_10.UseMnemonic = True
    Me._VoltsLabels_10.Visible = True
    Me._VoltsLabels_10.AutoSize = False
    Me._VoltsLabels_10.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_10.Name = "_VoltsLabels_10"
    Me._VoltsLabels_9.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_9.Location = New System.Drawing.Point(88, 264)
    Me._VoltsLabels_9.TabIndex = 28
    Me._VoltsLabels_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_9.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_9.Enabled = True
    Me._VoltsLabels_9.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_9.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_9.UseMnemonic = True
    Me._VoltsLabels_9.Visible = True
    Me._VoltsLabels_9.AutoSize = False
    Me._VoltsLabels_9.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_9.Name = "_VoltsLabels_9"
    Me._VoltsLabels_8.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_8.Location = New System.Drawing.Point(88, 240)
    Me._VoltsLabels_8.TabIndex = 27
    Me._VoltsLabels_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_8.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_8.Enabled = True
    Me._VoltsLabels_8.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_8.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_8.UseMnemonic = True
    Me._VoltsLabels_8.Visible = True
    Me._VoltsLabels_8.AutoSize = False
    Me._VoltsLabels_8.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_8.Name = "_VoltsLabels_8"
    Me._VoltsLabels_7.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_7.Location = New System.Drawing.Point(88, 216)
    Me._VoltsLabels_7.TabIndex = 26
    Me._VoltsLabels_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_7.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_7.Enabled = True
    Me._VoltsLabels_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_7.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_7.UseMnemonic = True
    Me._VoltsLabels_7.Visible = True
    Me._VoltsLabels_7.AutoSize = False
    Me._VoltsLabels_7.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_7.Name = "_VoltsLabels_7"
    Me._VoltsLabels_6.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_6.Location = New System.Drawing.Point(88, 192)
    Me._VoltsLabels_6.TabIndex = 25
    Me._VoltsLabels_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_6.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_6.Enabled = True
    Me._VoltsLabels_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_6.UseMnemonic = True
    Me._VoltsLabels_6.Visible = True
    Me._VoltsLabels_6.AutoSize = False
    Me._VoltsLabels_6.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_6.Name = "_VoltsLabels_6"
    Me._VoltsLabels_5.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_5.Location = New System.Drawing.Point(88, 168)
    Me._VoltsLabels_5.TabIndex = 24
    Me._VoltsLabels_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_5.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_5.Enabled = True
    Me._VoltsLabels_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_5.UseMnemonic = True
    Me._VoltsLabels_5.Visible = True
    Me._VoltsLabels_5.AutoSize = False
    Me._VoltsLabels_5.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_5.Name = "_VoltsLabels_5"
    Me._VoltsLabels_4.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_4.Location = New System.Drawing.Point(88, 144)
    Me._VoltsLabels_4.TabIndex = 23
    Me._VoltsLabels_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_4.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_4.Enabled = True
    Me._VoltsLabels_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_4.UseMnemonic = True
    Me._VoltsLabels_4.Visible = True
    Me._VoltsLabels_4.AutoSize = False
    Me._VoltsLabels_4.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_4.Name = "_VoltsLabels_4"
    Me._VoltsLabels_3.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_3.Location = New System.Drawing.Point(88, 120)
    Me._VoltsLabels_3.TabIndex = 22
    Me._VoltsLabels_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_3.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_3.Enabled = True
    Me._VoltsLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_3.UseMnemonic = True
    Me._VoltsLabels_3.Visible = True
    Me._VoltsLabels_3.AutoSize = False
    Me._VoltsLabels_3.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_3.Name = "_VoltsLabels_3"
    Me._VoltsLabels_2.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_2.Location = New System.Drawing.Point(88, 96)
    Me._VoltsLabels_2.TabIndex = 21
    Me._VoltsLabels_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_2.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_2.Enabled = True
    Me._VoltsLabels_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_2.UseMnemonic = True
    Me._VoltsLabels_2.Visible = True
    Me._VoltsLabels_2.AutoSize = False
    Me._VoltsLabels_2.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_2.Name = "_VoltsLabels_2"
    Me._VoltsLabels_1.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_1.Location = New System.Drawing.Point(88, 72)
    Me._VoltsLabels_1.TabIndex = 20
    Me._VoltsLabels_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_1.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_1.Enabled = True
    Me._VoltsLabels_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_1.UseMnemonic = True
    Me._VoltsLabels_1.Visible = True
    Me._VoltsLabels_1.AutoSize = False
    Me._VoltsLabels_1.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_1.Name = "_VoltsLabels_1"
    Me._VoltsLabels_0.Size = New System.Drawing.Size(77, 15)
    Me._VoltsLabels_0.Location = New System.Drawing.Point(88, 48)
    Me._VoltsLabels_0.TabIndex = 19
    Me._VoltsLabels_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._VoltsLabels_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._VoltsLabels_0.BackColor = System.Drawing.SystemColors.Control
    Me._VoltsLabels_0.Enabled = True
    Me._VoltsLabels_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._VoltsLabels_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._VoltsLabels_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._VoltsLabels_0.UseMnemonic = True
    Me._VoltsLabels_0.Visible = True
    Me._VoltsLabels_0.AutoSize = False
    Me._VoltsLabels_0.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._VoltsLabels_0.Name = "_VoltsLabels_0"
    Me.VoltsLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.VoltsLabel.Text = "Volts"
    Me.VoltsLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.VoltsLabel.Size = New System.Drawing.Size(77, 13)
    Me.VoltsLabel.Location = New System.Drawing.Point(88, 24)
    Me.VoltsLabel.TabIndex = 18
    Me.VoltsLabel.BackColor = System.Drawing.SystemColors.Control
    Me.VoltsLabel.Enabled = True
    Me.VoltsLabel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.VoltsLabel.Cursor = System.Windows.Forms.Cursors.Default
    Me.VoltsLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.VoltsLabel.UseMnemonic = True
    Me.VoltsLabel.Visible = True
    Me.VoltsLabel.AutoSize = False
    Me.VoltsLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.VoltsLabel.Name = "VoltsLabel"
    Me._ChannelLabels_15.Text = "Channel 15"
    Me._ChannelLabels_15.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_15.Location = New System.Drawing.Point(8, 408)
    Me._ChannelLabels_15.TabIndex = 17
    Me._ChannelLabels_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_15.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_15.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_15.Enabled = True
    Me._ChannelLabels_15.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_15.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_15.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_15.UseMnemonic = True
    Me._ChannelLabels_15.Visible = True
    Me._ChannelLabels_15.AutoSize = False
    Me._ChannelLabels_15.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_15.Name = "_ChannelLabels_15"
    Me._ChannelLabels_14.Text = "Channel 14"
    Me._ChannelLabels_14.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_14.Location = New System.Drawing.Point(8, 384)
    Me._ChannelLabels_14.TabIndex = 16
    Me._ChannelLabels_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_14.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_14.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_14.Enabled = True
    Me._ChannelLabels_14.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_14.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_14.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_14.UseMnemonic = True
    Me._ChannelLabels_14.Visible = True
    Me._ChannelLabels_14.AutoSize = False
    Me._ChannelLabels_14.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_14.Name = "_ChannelLabels_14"
    Me._ChannelLabels_13.Text = "Channel 13"
    Me._ChannelLabels_13.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_13.Location = New System.Drawing.Point(8, 360)
    Me._ChannelLabels_13.TabIndex = 15
    Me._ChannelLabels_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_13.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_13.Enabled = True
    Me._ChannelLabels_13.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_13.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_13.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_13.UseMnemonic = True
    Me._ChannelLabels_13.Visible = True
    Me._ChannelLabels_13.AutoSize = False
    Me._ChannelLabels_13.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_13.Name = "_ChannelLabels_13"
    Me._ChannelLabels_12.Text = "Channel 12"
    Me._ChannelLabels_12.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_12.Location = New System.Drawing.Point(8, 336)
    Me._ChannelLabels_12.TabIndex = 14
    Me._ChannelLabels_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_12.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_12.Enabled = True
    Me._ChannelLabels_12.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_12.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_12.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_12.UseMnemonic = True
    Me._ChannelLabels_12.Visible = True
    Me._ChannelLabels_12.AutoSize = False
    Me._ChannelLabels_12.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_12.Name = "_ChannelLabels_12"
    Me._ChannelLabels_11.Text = "Channel 11"
    Me._ChannelLabels_11.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_11.Location = New System.Drawing.Point(8, 312)
    Me._ChannelLabels_11.TabIndex = 13
    Me._ChannelLabels_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_11.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_11.Enabled = True
    Me._ChannelLabels_11.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_11.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_11.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_11.UseMnemonic = True
    Me._ChannelLabels_11.Visible = True
    Me._ChannelLabels_11.AutoSize = False
    Me._ChannelLabels_11.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_11.Name = "_ChannelLabels_11"
    Me._ChannelLabels_10.Text = "Channel 10"
    Me._ChannelLabels_10.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_10.Location = New System.Drawing.Point(8, 288)
    Me._ChannelLabels_10.TabIndex = 12
    Me._ChannelLabels_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_10.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_10.Enabled = True
    Me._ChannelLabels_10.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_10.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_10.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_10.UseMnemonic = True
    Me._ChannelLabels_10.Visible = True
    Me._ChannelLabels_10.AutoSize = False
    Me._ChannelLabels_10.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_10.Name = "_ChannelLabels_10"
    Me._ChannelLabels_9.Text = "Channel 9"
    Me._ChannelLabels_9.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_9.Location = New System.Drawing.Point(8, 264)
    Me._ChannelLabels_9.TabIndex = 11
    Me._ChannelLabels_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_9.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_9.Enabled = True
    Me._ChannelLabels_9.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_9.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_9.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_9.UseMnemonic = True
    Me._ChannelLabels_9.Visible = True
    Me._ChannelLabels_9.AutoSize = False
    Me._ChannelLabels_9.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_9.Name = "_ChannelLabels_9"
    Me._ChannelLabels_8.Text = "Channel 8"
    Me._ChannelLabels_8.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_8.Location = New System.Drawing.Point(8, 240)
    Me._ChannelLabels_8.TabIndex = 10
    Me._ChannelLabels_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_8.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_8.Enabled = True
    Me._ChannelLabels_8.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_8.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_8.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_8.UseMnemonic = True
    Me._ChannelLabels_8.Visible = True
    Me._ChannelLabels_8.AutoSize = False
    Me._ChannelLabels_8.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_8.Name = "_ChannelLabels_8"
    Me._ChannelLabels_7.Text = "Channel 7"
    Me._ChannelLabels_7.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_7.Location = New System.Drawing.Point(8, 216)
    Me._ChannelLabels_7.TabIndex = 9
    Me._ChannelLabels_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_7.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_7.Enabled = True
    Me._ChannelLabels_7.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_7.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_7.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_7.UseMnemonic = True
    Me._ChannelLabels_7.Visible = True
    Me._ChannelLabels_7.AutoSize = False
    Me._ChannelLabels_7.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_7.Name = "_ChannelLabels_7"
    Me._ChannelLabels_6.Text = "Channel 6"
    Me._ChannelLabels_6.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_6.Location = New System.Drawing.Point(8, 192)
    Me._ChannelLabels_6.TabIndex = 8
    Me._ChannelLabels_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_6.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_6.Enabled = True
    Me._ChannelLabels_6.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_6.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_6.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_6.UseMnemonic = True
    Me._ChannelLabels_6.Visible = True
    Me._ChannelLabels_6.AutoSize = False
    Me._ChannelLabels_6.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_6.Name = "_ChannelLabels_6"
    Me._ChannelLabels_5.Text = "Channel 5"
    Me._ChannelLabels_5.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_5.Location = New System.Drawing.Point(8, 168)
    Me._ChannelLabels_5.TabIndex = 7
    Me._ChannelLabels_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_5.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_5.Enabled = True
    Me._ChannelLabels_5.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_5.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_5.UseMnemonic = True
    Me._ChannelLabels_5.Visible = True
    Me._ChannelLabels_5.AutoSize = False
    Me._ChannelLabels_5.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_5.Name = "_ChannelLabels_5"
    Me._ChannelLabels_4.Text = "Channel 4"
    Me._ChannelLabels_4.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_4.Location = New System.Drawing.Point(8, 144)
    Me._ChannelLabels_4.TabIndex = 6
    Me._ChannelLabels_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_4.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_4.Enabled = True
    Me._ChannelLabels_4.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_4.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_4.UseMnemonic = True
    Me._ChannelLabels_4.Visible = True
    Me._ChannelLabels_4.AutoSize = False
    Me._ChannelLabels_4.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_4.Name = "_ChannelLabels_4"
    Me._ChannelLabels_3.Text = "Channel 3"
    Me._ChannelLabels_3.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_3.Location = New System.Drawing.Point(8, 120)
    Me._ChannelLabels_3.TabIndex = 5
    Me._ChannelLabels_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_3.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_3.Enabled = True
    Me._ChannelLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_3.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_3.UseMnemonic = True
    Me._ChannelLabels_3.Visible = True
    Me._ChannelLabels_3.AutoSize = False
    Me._ChannelLabels_3.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_3.Name = "_ChannelLabels_3"
    Me._ChannelLabels_2.Text = "Channel 2"
    Me._ChannelLabels_2.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_2.Location = New System.Drawing.Point(8, 96)
    Me._ChannelLabels_2.TabIndex = 4
    Me._ChannelLabels_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_2.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_2.Enabled = True
    Me._ChannelLabels_2.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_2.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_2.UseMnemonic = True
    Me._ChannelLabels_2.Visible = True
    Me._ChannelLabels_2.AutoSize = False
    Me._ChannelLabels_2.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_2.Name = "_ChannelLabels_2"
    Me._ChannelLabels_1.Text = "Channel 1"
    Me._ChannelLabels_1.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_1.Location = New System.Drawing.Point(8, 72)
    Me._ChannelLabels_1.TabIndex = 3
    Me._ChannelLabels_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_1.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_1.Enabled = True
    Me._ChannelLabels_1.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_1.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_1.UseMnemonic = True
    Me._ChannelLabels_1.Visible = True
    Me._ChannelLabels_1.AutoSize = False
    Me._ChannelLabels_1.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_1.Name = "_ChannelLabels_1"
    Me._ChannelLabels_0.Text = "Channel 0"
    Me._ChannelLabels_0.Size = New System.Drawing.Size(77, 15)
    Me._ChannelLabels_0.Location = New System.Drawing.Point(8, 48)
    Me._ChannelLabels_0.TabIndex = 2
    Me._ChannelLabels_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me._ChannelLabels_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me._ChannelLabels_0.BackColor = System.Drawing.SystemColors.Control
    Me._ChannelLabels_0.Enabled = True
    Me._ChannelLabels_0.ForeColor = System.Drawing.SystemColors.ControlText
    Me._ChannelLabels_0.Cursor = System.Windows.Forms.Cursors.Default
    Me._ChannelLabels_0.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me._ChannelLabels_0.UseMnemonic = True
    Me._ChannelLabels_0.Visible = True
    Me._ChannelLabels_0.AutoSize = False
    Me._ChannelLabels_0.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me._ChannelLabels_0.Name = "_ChannelLabels_0"
    Me.ChannelLabel.Text = "Channel"
    Me.ChannelLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.ChannelLabel.Size = New System.Drawing.Size(47, 13)
    Me.ChannelLabel.Location = New System.Drawing.Point(8, 24)
    Me.ChannelLabel.TabIndex = 1
    Me.ChannelLabel.TextAlign = System.Drawing.ContentAlignment.TopLeft
    Me.ChannelLabel.BackColor = System.Drawing.SystemColors.Control
    Me.ChannelLabel.Enabled = True
    Me.ChannelLabel.ForeColor = System.Drawing.SystemColors.ControlText
    Me.ChannelLabel.Cursor = System.Windows.Forms.Cursors.Default
    Me.ChannelLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.ChannelLabel.UseMnemonic = True
    Me.ChannelLabel.Visible = True
    Me.ChannelLabel.AutoSize = False
    Me.ChannelLabel.BorderStyle = System.Windows.Forms.BorderStyle.None
    Me.ChannelLabel.Name = "ChannelLabel"
    Me.Controls.Add(ExitButton)
    Me.Controls.Add(Text1)
    Me.Controls.Add(EndGroup)
    Me.Controls.Add(GainBox)
    Me.Controls.Add(Frame1)
    Me.Controls.Add(AddrBox)
    Me.Controls.Add(StartButton)
    Me.Controls.Add(ChannelBox)
    Me.EndGroup.Controls.Add(_EndOption_1)
    Me.EndGroup.Controls.Add(_EndOption_0)
    Me.GainBox.Controls.Add(GainComboBox)
    Me.Frame1.Controls.Add(AIM32Edit)
    Me.Frame1.Controls.Add(Hex2Label)
    Me.AddrBox.Controls.Add(BaseEdit)
    Me.AddrBox.Controls.Add(HexLabel)
    Me.ChannelBox.Controls.Add(_VoltsLabels_31)
    Me.ChannelBox.Controls.Add(_VoltsLabels_30)
    Me.ChannelBox.Controls.Add(_VoltsLabels_29)
    Me.ChannelBox.Controls.Add(_VoltsLabels_28)
    Me.ChannelBox.Controls.Add(_VoltsLabels_27)
    Me.ChannelBox.Controls.Add(_VoltsLabels_26)
    Me.ChannelBox.Controls.Add(_VoltsLabels_25)
    Me.ChannelBox.Controls.Add(_VoltsLabels_24)
    Me.ChannelBox.Controls.Add(_VoltsLabels_23)
    Me.ChannelBox.Controls.Add(_VoltsLabels_22)
    Me.ChannelBox.Controls.Add(_VoltsLabels_21)
    Me.ChannelBox.Controls.Add(_VoltsLabels_20)
    Me.ChannelBox.Controls.Add(_VoltsLabels_19)
    Me.ChannelBox.Controls.Add(_VoltsLabels_18)
    Me.ChannelBox.Controls.Add(_VoltsLabels_17)
    Me.ChannelBox.Controls.Add(_VoltsLabels_16)
    Me.ChannelBox.Controls.Add(Volts2Label)
    Me.ChannelBox.Controls.Add(_ChannelLabels_31)
    Me.ChannelBox.Controls.Add(_ChannelLabels_30)
    Me.ChannelBox.Controls.Add(_ChannelLabels_29)
    Me.ChannelBox.Controls.Add(_ChannelLabels_28)
    Me.ChannelBox.Controls.Add(_ChannelLabels_27)
    Me.ChannelBox.Controls.Add(_ChannelLabels_26)
    Me.ChannelBox.Controls.Add(_ChannelLabels_25)
    Me.ChannelBox.Controls.Add(_ChannelLabels_24)
    Me.ChannelBox.Controls.Add(_ChannelLabels_23)
    Me.ChannelBox.Controls.Add(_ChannelLabels_22)
    Me.ChannelBox.Controls.Add(_ChannelLabels_21)
    Me.ChannelBox.Controls.Add(_ChannelLabels_20)
    Me.ChannelBox.Controls.Add(_ChannelLabels_19)
    Me.ChannelBox.Controls.Add(_ChannelLabels_18)
    Me.ChannelBox.Controls.Add(_ChannelLabels_17)
    Me.ChannelBox.Controls.Add(_ChannelLabels_16)
    Me.ChannelBox.Controls.Add(Channel2Label)
    Me.ChannelBox.Controls.Add(_VoltsLabels_15)
    Me.ChannelBox.Controls.Add(_VoltsLabels_14)
    Me.ChannelBox.Controls.Add(_VoltsLabels_13)
    Me.ChannelBox.Controls.Add(_VoltsLabels_12)
    Me.ChannelBox.Controls.Add(_VoltsLabels_11)
    Me.ChannelBox.Controls.Add(_VoltsLabels_10)
    Me.ChannelBox.Controls.Add(_VoltsLabels_9)
    Me.ChannelBox.Controls.Add(_VoltsLabels_8)
    Me.ChannelBox.Controls.Add(_VoltsLabels_7)
    Me.ChannelBox.Controls.Add(_VoltsLabels_6)
    Me.ChannelBox.Controls.Add(_VoltsLabels_5)
    Me.ChannelBox.Controls.Add(_VoltsLabels_4)
    Me.ChannelBox.Controls.Add(_VoltsLabels_3)
    Me.ChannelBox.Controls.Add(_VoltsLabels_2)
    Me.ChannelBox.Controls.Add(_VoltsLabels_1)
    Me.ChannelBox.Controls.Add(_VoltsLabels_0)
    Me.ChannelBox.Controls.Add(VoltsLabel)
    Me.ChannelBox.Controls.Add(_ChannelLabels_15)
    Me.ChannelBox.Controls.Add(_ChannelLabels_14)
    Me.ChannelBox.Controls.Add(_ChannelLabels_13)
    Me.ChannelBox.Controls.Add(_ChannelLabels_12)
    Me.ChannelBox.Controls.Add(_ChannelLabels_11)
    Me.ChannelBox.Controls.Add(_ChannelLabels_10)
    Me.ChannelBox.Controls.Add(_ChannelLabels_9)
    Me.ChannelBox.Controls.Add(_ChannelLabels_8)
    Me.ChannelBox.Controls.Add(_ChannelLabels_7)
    Me.ChannelBox.Controls.Add(_ChannelLabels_6)
    Me.ChannelBox.Controls.Add(_ChannelLabels_5)
    Me.ChannelBox.Controls.Add(_ChannelLabels_4)
    Me.ChannelBox.Controls.Add(_ChannelLabels_3)
    Me.ChannelBox.Controls.Add(_ChannelLabels_2)
    Me.ChannelBox.Controls.Add(_ChannelLabels_1)
    Me.ChannelBox.Controls.Add(_ChannelLabels_0)
    Me.ChannelBox.Controls.Add(ChannelLabel)
    Me.ChannelLabels.SetIndex(_ChannelLabels_31, CType(31, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_30, CType(30, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_29, CType(29, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_28, CType(28, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_27, CType(27, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_26, CType(26, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_25, CType(25, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_24, CType(24, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_23, CType(23, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_22, CType(22, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_21, CType(21, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_20, CType(20, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_19, CType(19, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_18, CType(18, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_17, CType(17, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_16, CType(16, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_15, CType(15, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_14, CType(14, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_13, CType(13, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_12, CType(12, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_11, CType(11, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_10, CType(10, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_9, CType(9, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_8, CType(8, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_7, CType(7, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_6, CType(6, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_5, CType(5, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_4, CType(4, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_3, CType(3, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_2, CType(2, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_1, CType(1, Short))
    Me.ChannelLabels.SetIndex(_ChannelLabels_0, CType(0, Short))
    Me.EndOption.SetIndex(_EndOption_1, CType(1, Short))
    Me.EndOption.SetIndex(_EndOption_0, CType(0, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_31, CType(31, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_30, CType(30, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_29, CType(29, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_28, CType(28, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_27, CType(27, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_26, CType(26, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_25, CType(25, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_24, CType(24, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_23, CType(23, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_22, CType(22, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_21, CType(21, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_20, CType(20, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_19, CType(19, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_18, CType(18, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_17, CType(17, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_16, CType(16, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_15, CType(15, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_14, CType(14, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_13, CType(13, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_12, CType(12, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_11, CType(11, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_10, CType(10, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_9, CType(9, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_8, CType(8, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_7, CType(7, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_6, CType(6, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_5, CType(5, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_4, CType(4, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_3, CType(3, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_2, CType(2, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_1, CType(1, Short))
    Me.VoltsLabels.SetIndex(_VoltsLabels_0, CType(0, Short))
    CType(Me.VoltsLabels, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EndOption, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.ChannelLabels, System.ComponentModel.ISupportInitialize).EndInit()
    Me.EndGroup.ResumeLayout(False)
    Me.GainBox.ResumeLayout(False)
    Me.Frame1.ResumeLayout(False)
    Me.AddrBox.ResumeLayout(False)
    Me.ChannelBox.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()
  End Sub
End Class
End Namespace
