<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmAVRModules
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control here is WithEvents, so Handles clauses bind to whatever object the field
    ''' currently holds. Assigning a new control moves those handlers onto it and detaches them
    ''' from the old one. Assigning Nothing detaches them entirely. Friend access lets any code
    ''' in the same assembly reach these controls.
    ''' </summary>
    Friend WithEvents _lblNtcResistance As System.Windows.Forms.Label
    Friend WithEvents _lblSbModePmu As System.Windows.Forms.Label
    Friend WithEvents _designLabel104 As System.Windows.Forms.Label
    Friend WithEvents _designPanel97 As System.Windows.Forms.Panel
    Friend WithEvents _batteryHealthResetLabel As System.Windows.Forms.Label
    Friend WithEvents _batteryHealthResetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _designPanel95 As System.Windows.Forms.Panel
    Friend WithEvents _designPanel98 As System.Windows.Forms.Panel
    Friend WithEvents _calibrationPanel As System.Windows.Forms.Panel
    Friend WithEvents _designLabel5 As System.Windows.Forms.Label
    Friend WithEvents _designLabel4 As System.Windows.Forms.Label
    Friend WithEvents _batteryVoltageLabel As System.Windows.Forms.Label
    Friend WithEvents _multiMeterValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _lblOffsetPmu As System.Windows.Forms.Label
    Friend WithEvents _offsetPmuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _designLabel37 As System.Windows.Forms.Label
    Friend WithEvents _designPanel96 As System.Windows.Forms.Panel
    Friend WithEvents _batteryVoltageValueLabel As System.Windows.Forms.Label
    Friend WithEvents _designPanel99 As System.Windows.Forms.Panel
    Friend WithEvents _lblParityPmu As System.Windows.Forms.Label
    Friend WithEvents _parityPmuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _designLabel92 As System.Windows.Forms.Label
    Friend WithEvents _designPanel101 As System.Windows.Forms.Panel
    Friend WithEvents _designPanel103 As System.Windows.Forms.Panel
    Friend WithEvents _lblMbAddressPmu As System.Windows.Forms.Label
    Friend WithEvents _mbAddressPmuTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _designLabel108 As System.Windows.Forms.Label
    Friend WithEvents _designPanel105 As System.Windows.Forms.Panel
    Friend WithEvents _baudRatePmuLabel As System.Windows.Forms.Label
    Friend WithEvents _designLabel113 As System.Windows.Forms.Label
    Friend WithEvents _designPanel107 As System.Windows.Forms.Panel
    Friend WithEvents _designPanel109 As System.Windows.Forms.Panel
    Friend WithEvents _lbTemperature As System.Windows.Forms.Label
    Friend WithEvents _designTextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents _dI330Panel As System.Windows.Forms.Panel
    Friend WithEvents _btnScanPmu As System.Windows.Forms.Button
    Friend WithEvents _designPanel71 As System.Windows.Forms.Panel
    Friend WithEvents _designPanel75 As System.Windows.Forms.Panel
    Friend WithEvents _panel74 As System.Windows.Forms.Panel
    Friend WithEvents _panel73 As System.Windows.Forms.Panel
    Friend WithEvents _panel72 As System.Windows.Forms.Panel
    Friend WithEvents _panel88 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _panel92 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _textBox48 As System.Windows.Forms.TextBox
    Friend WithEvents _panel129 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents _textBox49 As System.Windows.Forms.TextBox
    Friend WithEvents _panel130 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents _label33 As System.Windows.Forms.Label
    Friend WithEvents _textBox50 As System.Windows.Forms.TextBox
    Friend WithEvents _panel112 As System.Windows.Forms.Panel
    Friend WithEvents _label122 As System.Windows.Forms.Label
    Friend WithEvents _panel113 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents _label123 As System.Windows.Forms.Label
    Friend WithEvents _textBox31 As System.Windows.Forms.TextBox
    Friend WithEvents _pictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents _label124 As System.Windows.Forms.Label
    Friend WithEvents _textBox32 As System.Windows.Forms.TextBox
    Friend WithEvents _panel115 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents _label125 As System.Windows.Forms.Label
    Friend WithEvents _textBox33 As System.Windows.Forms.TextBox
    Friend WithEvents _panel116 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents _label126 As System.Windows.Forms.Label
    Friend WithEvents _textBox34 As System.Windows.Forms.TextBox
    Friend WithEvents _panel117 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents _label127 As System.Windows.Forms.Label
    Friend WithEvents _textBox35 As System.Windows.Forms.TextBox
    Friend WithEvents _panel118 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents _label128 As System.Windows.Forms.Label
    Friend WithEvents _textBox36 As System.Windows.Forms.TextBox
    Friend WithEvents _panel119 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents _label129 As System.Windows.Forms.Label
    Friend WithEvents _textBox37 As System.Windows.Forms.TextBox
    Friend WithEvents _panel120 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents _label130 As System.Windows.Forms.Label
    Friend WithEvents _textBox38 As System.Windows.Forms.TextBox
    Friend WithEvents _panel121 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents _label131 As System.Windows.Forms.Label
    Friend WithEvents _textBox39 As System.Windows.Forms.TextBox
    Friend WithEvents _panel122 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents _panel123 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents _label133 As System.Windows.Forms.Label
    Friend WithEvents _textBox41 As System.Windows.Forms.TextBox
    Friend WithEvents _panel124 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents _label134 As System.Windows.Forms.Label
    Friend WithEvents _textBox42 As System.Windows.Forms.TextBox
    Friend WithEvents _panel125 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents _label135 As System.Windows.Forms.Label
    Friend WithEvents _textBox43 As System.Windows.Forms.TextBox
    Friend WithEvents _panel126 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents _label136 As System.Windows.Forms.Label
    Friend WithEvents _textBox44 As System.Windows.Forms.TextBox
    Friend WithEvents _panel127 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents _label137 As System.Windows.Forms.Label
    Friend WithEvents _textBox45 As System.Windows.Forms.TextBox
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _btnDigitalOutput3402 As System.Windows.Forms.Button
    Friend WithEvents _btnOn2 As System.Windows.Forms.Button
    Friend WithEvents _panlSettingAndAI330Control As System.Windows.Forms.Panel
    Friend WithEvents _btnScanAIPMUControl As System.Windows.Forms.Button
    Friend WithEvents _btnGetDataFromPMUControl As System.Windows.Forms.Button
    Friend WithEvents _mainPanl3302 As System.Windows.Forms.Panel
    Friend WithEvents _panlDO330Control As System.Windows.Forms.Panel
    Friend WithEvents _panel69 As System.Windows.Forms.Panel
    Friend WithEvents _panel85 As System.Windows.Forms.Panel
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _btnOff2 As System.Windows.Forms.Button
    Friend WithEvents _panel70 As System.Windows.Forms.Panel
    Friend WithEvents _panlButton3302 As System.Windows.Forms.Panel
    Friend WithEvents _btnDigitalOutput3302 As System.Windows.Forms.Button
    Friend WithEvents _btnDiditalInput2 As System.Windows.Forms.Button
    Friend WithEvents _btnSettingAiInput As System.Windows.Forms.Button
    ''' <summary>
    ''' In declaration order, each point panel is followed by buttons whose digits run the other
    ''' way. _panlPoint0_340 is followed by _btnClose22 and _btnTrip22, _panlPoint1_340 by the
    ''' 12 pair, and _panelPoint2340Field by the 02 pair. Confirm the actual parent in the
    ''' designer before taking the digit in a button name as its point.
    ''' </summary>
    Friend WithEvents _panlPoint0_340 As System.Windows.Forms.Panel
    Friend WithEvents _label138 As System.Windows.Forms.Label
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _btnClose22 As System.Windows.Forms.Button
    Friend WithEvents _btnTrip22 As System.Windows.Forms.Button
    Friend WithEvents _buttons340Panel As System.Windows.Forms.Panel
    Friend WithEvents _btnSettinds3402 As System.Windows.Forms.Button
    Friend WithEvents _panlPoint1_340 As System.Windows.Forms.Panel
    Friend WithEvents _label120 As System.Windows.Forms.Label
    Friend WithEvents _infoLabel3 As System.Windows.Forms.Label
    Friend WithEvents _btnClose12 As System.Windows.Forms.Button
    Friend WithEvents _btnTrip12 As System.Windows.Forms.Button
    Friend WithEvents _captionLabel28 As System.Windows.Forms.Label
    Friend WithEvents _panlValue As System.Windows.Forms.Panel
    Friend WithEvents _panel19 As System.Windows.Forms.Panel
    Friend WithEvents _descriptionLabel29 As System.Windows.Forms.Label
    Friend WithEvents _btnStartScan As System.Windows.Forms.Button
    Friend WithEvents _panel20 As System.Windows.Forms.Panel
    ''' <summary>
    ''' In the per-channel analog controls, the channel is the first digit. The trailing 2 in
    ''' names such as _txtVoltageMax42 or _lblRtuAiMin42 appears on every channel and is not a
    ''' second channel. The box names also change style by channel: 0 and 3 use _gainTextBox0
    ''' and _offsetTextBox0. Channels 1 and 4 use _gain1TextBox, with channel 1's offset named
    ''' txtOffset1. Channels 2 and 5 use _gain2Box and _offset2Box. Code that walks all six must
    ''' list each name.
    ''' </summary>
    Friend WithEvents _lblOffset42 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset4Label As System.Windows.Forms.Label
    Friend WithEvents _gain4Label As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax42 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMin42 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _ai4Label As System.Windows.Forms.Label
    Friend WithEvents _offset4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _gain4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax42 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMin42 As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset1Label As System.Windows.Forms.Label
    Friend WithEvents _lblOffset12 As System.Windows.Forms.Label
    Friend WithEvents _gain1Label As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax12 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMin12 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _ai1Label As System.Windows.Forms.Label
    Friend WithEvents _gain1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax12 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMin12 As System.Windows.Forms.TextBox
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _aiMbStartingAddLabel As System.Windows.Forms.Label
    Friend WithEvents _panel18 As System.Windows.Forms.Panel
    Friend WithEvents _aiMbStartingAddBox As System.Windows.Forms.TextBox
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _panel16 As System.Windows.Forms.Panel
    Friend WithEvents _dcOffset5Label As System.Windows.Forms.Label
    Friend WithEvents _panel15 As System.Windows.Forms.Panel
    Friend WithEvents _lblOffset52 As System.Windows.Forms.Label
    Friend WithEvents _gain5Label As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax52 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMin52 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset5Box As System.Windows.Forms.TextBox
    Friend WithEvents _offset5Box As System.Windows.Forms.TextBox
    Friend WithEvents _gain5Box As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax52 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMin52 As System.Windows.Forms.TextBox
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _aoMbStartingAddBox As System.Windows.Forms.TextBox
    Friend WithEvents _lblModel2 As System.Windows.Forms.Label
    Friend WithEvents _connectionLabel As System.Windows.Forms.Label
    Friend WithEvents _ctRatioLabel As System.Windows.Forms.Label
    Friend WithEvents _ctRatioBox As System.Windows.Forms.TextBox
    Friend WithEvents _dcOffset2Label As System.Windows.Forms.Label
    Friend WithEvents _lblOffset22 As System.Windows.Forms.Label
    Friend WithEvents _gain2Label As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax22 As System.Windows.Forms.Label
    Friend WithEvents _lblSlaveAddress2 As System.Windows.Forms.Label
    Friend WithEvents _dcOffset2Box As System.Windows.Forms.TextBox
    Friend WithEvents _ai2Label As System.Windows.Forms.Label
    Friend WithEvents _offset2Box As System.Windows.Forms.TextBox
    Friend WithEvents _gain2Box As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax22 As System.Windows.Forms.TextBox
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _modelPanel As System.Windows.Forms.Panel
    Friend WithEvents _cmbModem2 As System.Windows.Forms.ComboBox
    Friend WithEvents _tableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents _mainPanel2 As System.Windows.Forms.Panel
    Friend WithEvents _panlPic2 As System.Windows.Forms.PictureBox
    Friend WithEvents _panel310 As System.Windows.Forms.Panel
    Friend WithEvents _mainPanel310 As System.Windows.Forms.Panel
    Friend WithEvents _panel8 As System.Windows.Forms.Panel
    Friend WithEvents _dcOffsetLabelPanel As System.Windows.Forms.Panel
    Friend WithEvents _btnCalculate2 As System.Windows.Forms.Button
    Friend WithEvents _panel128 As System.Windows.Forms.Panel
    Friend WithEvents _dcOffsetLabel As System.Windows.Forms.Label
    Friend WithEvents _panel9 As System.Windows.Forms.Panel
    Friend WithEvents _lbOffset2 As System.Windows.Forms.Label
    Friend WithEvents _gainLabel As System.Windows.Forms.Label
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _dcOffsetValueLabel As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _lbValue2 As System.Windows.Forms.Label
    Friend WithEvents _panel13 As System.Windows.Forms.Panel
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _lblParity2 As System.Windows.Forms.Label
    Friend WithEvents _parityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel11 As System.Windows.Forms.Panel
    Friend WithEvents _aiLimit As System.Windows.Forms.Label
    Friend WithEvents _aiLimitCaptionLabel As System.Windows.Forms.Label
    Friend WithEvents _aiLimitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel12 As System.Windows.Forms.Panel
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _sbModeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel21 As System.Windows.Forms.Panel
    Friend WithEvents _panel22 As System.Windows.Forms.Panel
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _btnHoldingRegisters2 As System.Windows.Forms.Button
    Friend WithEvents _panel10 As System.Windows.Forms.Panel
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _baudRateLabel2 As System.Windows.Forms.Label
    Friend WithEvents _baudRateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel14 As System.Windows.Forms.Panel
    Friend WithEvents _dcOffsetLabel0 As System.Windows.Forms.Label
    Friend WithEvents _lblOffset02 As System.Windows.Forms.Label
    Friend WithEvents _gainLabel0 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax02 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMin02 As System.Windows.Forms.Label
    Friend WithEvents _dcOffsetTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents _aiLabel0 As System.Windows.Forms.Label
    Friend WithEvents _offsetTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents _gainTextBox0 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax02 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMin02 As System.Windows.Forms.TextBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _panel17 As System.Windows.Forms.Panel
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _lblMbAddress As System.Windows.Forms.Label
    Friend WithEvents _mbAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel23 As System.Windows.Forms.Panel
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _serialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _lblLocation2 As System.Windows.Forms.Label
    Friend WithEvents _panel25 As System.Windows.Forms.Panel
    Friend WithEvents _btnTakePic2 As System.Windows.Forms.Button
    Friend WithEvents _panel57 As System.Windows.Forms.Panel
    Friend WithEvents _txtVoltageMin22 As System.Windows.Forms.TextBox
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _panel58 As System.Windows.Forms.Panel
    Friend WithEvents _label27 As System.Windows.Forms.Label
    Friend WithEvents _aoMbStartingAddLabel As System.Windows.Forms.Label
    Friend WithEvents _panel68 As System.Windows.Forms.Panel
    Friend WithEvents _dcOffsetLabel3 As System.Windows.Forms.Label
    Friend WithEvents _lblOffset32 As System.Windows.Forms.Label
    Friend WithEvents _gainLabel3 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMax32 As System.Windows.Forms.Label
    Friend WithEvents _lblRtuAiMin32 As System.Windows.Forms.Label
    Friend WithEvents _dcOffsetTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _aiLabel3 As System.Windows.Forms.Label
    Friend WithEvents _offsetTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _gainTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMax32 As System.Windows.Forms.TextBox
    Friend WithEvents _txtVoltageMin32 As System.Windows.Forms.TextBox
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _panl3202 As System.Windows.Forms.Panel
    Friend WithEvents _panlDI320Control As System.Windows.Forms.Panel
    Friend WithEvents _btnScan2 As System.Windows.Forms.Button
    Friend WithEvents _panel24 As System.Windows.Forms.Panel
    Friend WithEvents _panel41 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents _label47 As System.Windows.Forms.Label
    Friend WithEvents _textBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _panel43 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents _textBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _panel45 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents _textBox11 As System.Windows.Forms.TextBox
    Friend WithEvents _panel47 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents _label50 As System.Windows.Forms.Label
    Friend WithEvents _textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents _panel49 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents _label51 As System.Windows.Forms.Label
    Friend WithEvents _textBox13 As System.Windows.Forms.TextBox
    Friend WithEvents _panel51 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents _label52 As System.Windows.Forms.Label
    Friend WithEvents _textBox14 As System.Windows.Forms.TextBox
    Friend WithEvents _panel53 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents _label53 As System.Windows.Forms.Label
    Friend WithEvents _textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents _panel55 As System.Windows.Forms.Panel
    Friend WithEvents _label54 As System.Windows.Forms.Label
    Friend WithEvents _textBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _panel39 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents _label46 As System.Windows.Forms.Label
    Friend WithEvents _textBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _panel37 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _panel35 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents _sixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel33 As System.Windows.Forms.Panel
    Friend WithEvents _fifthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _fortyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents _fifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel31 As System.Windows.Forms.Panel
    Friend WithEvents _fourthPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _fortySecondLabel As System.Windows.Forms.Label
    Friend WithEvents _fourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel28 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents _fortyFirstLabel As System.Windows.Forms.Label
    Friend WithEvents _textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents _panel26 As System.Windows.Forms.Panel
    Friend WithEvents _pictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents _label39 As System.Windows.Forms.Label
    Friend WithEvents _secondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _panel1000 As System.Windows.Forms.Panel
    Friend WithEvents _firstPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents _label200 As System.Windows.Forms.Label
    Friend WithEvents _panlSetting3202 As System.Windows.Forms.Panel
    Friend WithEvents _btnScanSetingDi As System.Windows.Forms.Button
    Friend WithEvents _firstPanel As System.Windows.Forms.Panel
    Friend WithEvents _panel7 As System.Windows.Forms.Panel
    Friend WithEvents _panel6 As System.Windows.Forms.Panel
    Friend WithEvents _fifthPanel As System.Windows.Forms.Panel
    Friend WithEvents _panel3 As System.Windows.Forms.Panel
    Friend WithEvents _fourthPanel As System.Windows.Forms.Panel
    Friend WithEvents _panel2 As System.Windows.Forms.Panel
    Friend WithEvents _panel66 As System.Windows.Forms.Panel
    Friend WithEvents _panel63 As System.Windows.Forms.Panel
    Friend WithEvents _analogOutputStartingAddLabel As System.Windows.Forms.Label
    Friend WithEvents _label97 As System.Windows.Forms.Label
    Friend WithEvents _panel64 As System.Windows.Forms.Panel
    Friend WithEvents _analogInputStartingAddLabel As System.Windows.Forms.Label
    Friend WithEvents _analogInputStartingAddBox As System.Windows.Forms.TextBox
    Friend WithEvents _label99 As System.Windows.Forms.Label
    Friend WithEvents _panel65 As System.Windows.Forms.Panel
    Friend WithEvents _digitalInputStartingAddLabel As System.Windows.Forms.Label
    Friend WithEvents _digitalInputStartingAddBox As System.Windows.Forms.TextBox
    Friend WithEvents _hundredSecondLabel As System.Windows.Forms.Label
    Friend WithEvents _fiftyNinthPanel As System.Windows.Forms.Panel
    Friend WithEvents _digitalInputDebounceLabel As System.Windows.Forms.Label
    Friend WithEvents _digitalInputDebounceBox As System.Windows.Forms.TextBox
    Friend WithEvents _label95 As System.Windows.Forms.Label
    ''' <summary>
    ''' The debounce boxes cover inputs 0 to 14 under two naming patterns. Inputs 4 to 14 use
    ''' _debounceNTextBox, while 0 to 3 use _txtDebounceNField, declared further down. A search
    ''' or loop built on one pattern misses the other.
    ''' </summary>
    Friend WithEvents _debounce14Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce14Label As System.Windows.Forms.Label
    Friend WithEvents _debounce14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce14Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce13Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce13Label As System.Windows.Forms.Label
    Friend WithEvents _debounce13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce13Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce8Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce8Label As System.Windows.Forms.Label
    Friend WithEvents _debounce8TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce8Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce9Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce9Label As System.Windows.Forms.Label
    Friend WithEvents _debounce9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce9Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce10Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce10Label As System.Windows.Forms.Label
    Friend WithEvents _debounce10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce10Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce11Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce11Label As System.Windows.Forms.Label
    Friend WithEvents _debounce11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce11Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce12Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce12Label As System.Windows.Forms.Label
    Friend WithEvents _debounce12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce12Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce6Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce6Label As System.Windows.Forms.Label
    Friend WithEvents _debounce6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce6Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce7Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce7Label As System.Windows.Forms.Label
    Friend WithEvents _debounce7TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce7Caption As System.Windows.Forms.Label
    Friend WithEvents _debounce5Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce5Label As System.Windows.Forms.Label
    Friend WithEvents _debounce5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _debounce5Caption As System.Windows.Forms.Label
    ''' <summary>
    ''' Input 4's caption is _label73, not _debounce4Caption, which breaks the pattern used by
    ''' inputs 5 to 14.
    ''' </summary>
    Friend WithEvents _debounce4Panel As System.Windows.Forms.Panel
    Friend WithEvents _debounce4Label As System.Windows.Forms.Label
    Friend WithEvents _debounce4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label73 As System.Windows.Forms.Label
    Friend WithEvents _panel44 As System.Windows.Forms.Panel
    Friend WithEvents _lblDebounce3Field As System.Windows.Forms.Label
    Friend WithEvents _txtDebounce3Field As System.Windows.Forms.TextBox
    Friend WithEvents _label71 As System.Windows.Forms.Label
    Friend WithEvents _panel27 As System.Windows.Forms.Panel
    Friend WithEvents _lblBaudRateDi As System.Windows.Forms.Label
    Friend WithEvents _txtBaudRateDi As System.Windows.Forms.TextBox
    Friend WithEvents _label1002 As System.Windows.Forms.Label
    Friend WithEvents _panel32 As System.Windows.Forms.Panel
    Friend WithEvents _lblParityDi As System.Windows.Forms.Label
    Friend WithEvents _txtParityDi As System.Windows.Forms.TextBox
    Friend WithEvents _label59 As System.Windows.Forms.Label
    Friend WithEvents _panel40 As System.Windows.Forms.Panel
    Friend WithEvents _txtSbModeDi As System.Windows.Forms.TextBox
    Friend WithEvents _label61 As System.Windows.Forms.Label
    Friend WithEvents _panel36 As System.Windows.Forms.Panel
    Friend WithEvents _lblMbAddressDi As System.Windows.Forms.Label
    Friend WithEvents _txtMbAddressDi As System.Windows.Forms.TextBox
    Friend WithEvents _label63 As System.Windows.Forms.Label
    Friend WithEvents _panel56 As System.Windows.Forms.Panel
    Friend WithEvents _lblDebounce0Field As System.Windows.Forms.Label
    Friend WithEvents _txtDebounce0Field As System.Windows.Forms.TextBox
    Friend WithEvents _label65 As System.Windows.Forms.Label
    Friend WithEvents _panel52 As System.Windows.Forms.Panel
    Friend WithEvents _lblDebounce1Field As System.Windows.Forms.Label
    Friend WithEvents _txtDebounce1Field As System.Windows.Forms.TextBox
    Friend WithEvents _label67 As System.Windows.Forms.Label
    Friend WithEvents _panel48 As System.Windows.Forms.Panel
    Friend WithEvents _lblDebounce2Field As System.Windows.Forms.Label
    Friend WithEvents _txtDebounce2Field As System.Windows.Forms.TextBox
    Friend WithEvents _label69 As System.Windows.Forms.Label
    Friend WithEvents _panelSettingAi320Field As System.Windows.Forms.Panel
    Friend WithEvents _panelButton320Field As System.Windows.Forms.Panel
    Friend WithEvents _btnSettingDigitalInput3202 As System.Windows.Forms.Button
    Friend WithEvents _btnSettingAi320 As System.Windows.Forms.Button
    Friend WithEvents _panel330Field As System.Windows.Forms.Panel
    Friend WithEvents _panel340Field As System.Windows.Forms.Panel
    Friend WithEvents _mainPanel3340Field As System.Windows.Forms.Panel
    Friend WithEvents _panelDo340Field As System.Windows.Forms.Panel
    Friend WithEvents _panelPoint2340Field As System.Windows.Forms.Panel
    Friend WithEvents _label119 As System.Windows.Forms.Label
    Friend WithEvents _label118 As System.Windows.Forms.Label
    Friend WithEvents _btnClose02 As System.Windows.Forms.Button
    Friend WithEvents _btnTrip02 As System.Windows.Forms.Button
    Friend WithEvents _panlSettings3402 As System.Windows.Forms.Panel
    Friend WithEvents _panel76 As System.Windows.Forms.Panel
    Friend WithEvents _panel77 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The settings boxes with suffix 2 (_baudRateTextBox2, _parityTextBox2, _sbModeTextBox2,
    ''' _mbAddressTextBox2) are declared beside the labels named Do. The unsuffixed
    ''' _baudRateTextBox, _parityTextBox, _sbModeTextBox and _mbAddressTextBox are separate
    ''' fields declared earlier. The suffix does not mark a second copy of the same setting.
    ''' </summary>
    Friend WithEvents _baudRateLabel As System.Windows.Forms.Label
    Friend WithEvents _baudRateTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _label55 As System.Windows.Forms.Label
    Friend WithEvents _panel78 As System.Windows.Forms.Panel
    Friend WithEvents _doMbStartingAddressLabel As System.Windows.Forms.Label
    Friend WithEvents _label60 As System.Windows.Forms.Label
    Friend WithEvents _panel79 As System.Windows.Forms.Panel
    Friend WithEvents _panel80 As System.Windows.Forms.Panel
    Friend WithEvents _lblParityDo As System.Windows.Forms.Label
    Friend WithEvents _parityTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _label66 As System.Windows.Forms.Label
    Friend WithEvents _panel81 As System.Windows.Forms.Panel
    Friend WithEvents _aiMbStartingAddressLabel As System.Windows.Forms.Label
    Friend WithEvents _aiMbStartingAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label74 As System.Windows.Forms.Label
    Friend WithEvents _panel82 As System.Windows.Forms.Panel
    Friend WithEvents _lblSbModeDo As System.Windows.Forms.Label
    Friend WithEvents _sbModeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _label82 As System.Windows.Forms.Label
    Friend WithEvents _panel83 As System.Windows.Forms.Panel
    Friend WithEvents _label90 As System.Windows.Forms.Label
    Friend WithEvents _panel84 As System.Windows.Forms.Panel
    Friend WithEvents _lblMbAddressDo As System.Windows.Forms.Label
    Friend WithEvents _mbAddressTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _label98 As System.Windows.Forms.Label
    Friend WithEvents _panel86 As System.Windows.Forms.Panel
    Friend WithEvents _ontimePulse5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label100052 As System.Windows.Forms.Label
    Friend WithEvents _panel87 As System.Windows.Forms.Panel
    Friend WithEvents _lblDoOntimePulse0 As System.Windows.Forms.Label
    Friend WithEvents _ontimePulse0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents _label110 As System.Windows.Forms.Label
    Friend WithEvents _panel89 As System.Windows.Forms.Panel
    Friend WithEvents _lblDoOntimePulse4 As System.Windows.Forms.Label
    Friend WithEvents _label8352 As System.Windows.Forms.Label
    Friend WithEvents _panel90 As System.Windows.Forms.Panel
    Friend WithEvents _lblDoOntimePulse1 As System.Windows.Forms.Label
    Friend WithEvents _txtDoOntimePulse1 As System.Windows.Forms.TextBox
    Friend WithEvents _label7852 As System.Windows.Forms.Label
    Friend WithEvents _panel91 As System.Windows.Forms.Panel
    Friend WithEvents _lblDoOntimePulse3 As System.Windows.Forms.Label
    Friend WithEvents _txtDoOntimePulse3 As System.Windows.Forms.TextBox
    Friend WithEvents _panel94 As System.Windows.Forms.Panel
    Friend WithEvents _lblDoOntimePulse2 As System.Windows.Forms.Label
    Friend WithEvents _txtDoOntimePulse2 As System.Windows.Forms.TextBox
    Friend WithEvents _labe8002 As System.Windows.Forms.Label
    Friend WithEvents _btnHoldingRegistersDo340 As System.Windows.Forms.Button
    Friend WithEvents _mainModel2 As System.Windows.Forms.Panel
    Friend WithEvents _mainPanelAvr As System.Windows.Forms.Panel
    Friend WithEvents _toolStripBar As System.Windows.Forms.ToolStrip
    Friend WithEvents _toolStripBtnSettingPort2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolStripBtnConnect2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents _toolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _menuBar As System.Windows.Forms.MenuStrip
    Friend WithEvents _fileMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _settingPortToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _toolStripSeparator72 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _exitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _windowsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _pictuerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tileVerticalToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tileHorizontalToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _closeAllToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _arrangeIconsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _helpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _statusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents _connectStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _portStatus2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _toolStripType As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so the handler may update controls
    ''' directly. A blocking serial read inside it, however, freezes the form for as long as the
    ''' read takes. Ticks do not overlap: a slow handler delays the next Tick instead of running
    ''' twice at once, unless the handler pumps messages, for example with Application.DoEvents.
    ''' </summary>
    Friend WithEvents _scanTimer As System.Windows.Forms.Timer
    Friend WithEvents _panel93 As System.Windows.Forms.Panel
    Friend WithEvents _label34 As System.Windows.Forms.Label

#Region "Variable Global"
    Private _currentModel As String
    Private _intValue1 As Integer
    Private _intValue2 As Integer
    ''' <summary>
    ''' A Modbus request carries a register or coil address in 16 bits, so only 0 to 65535 can
    ''' go on the wire. UInteger allows larger values the protocol cannot express. For example,
    ''' a start address of 65530 plus an offset of 6 gives 65536, which has no 16-bit form.
    ''' </summary>
    Private _registerAddress As UInteger
    Private _uintValue1 As UInteger
    ''' <summary>
    ''' Double parsing and formatting follow a culture. Under a culture whose decimal separator
    ''' is a comma, Double.Parse reads "2.5" as 25, because the dot is taken as a group
    ''' separator. Calibration text and the culture used to read it must agree.
    ''' </summary>
    Private _currentLanguage As System.Globalization.CultureInfo
    Private _doubleValue1 As Double
    Private _doubleValue2 As Double
    ''' <summary>
    ''' The min and max fields come as one pair per digit, 0 to 5. They are Double, so if a pair
    ''' is used as a divisor span, equal values give Infinity or NaN rather than an exception.
    ''' The bad number then flows on into whatever is shown or written.
    ''' </summary>
    Private _aiMin0 As Double
    Private _aiMax0 As Double
    Private _textValue1 As String
    Private _textValue2 As String
    Private _doubleValue5 As Double
    Private _doubleValue6 As Double
    Private _aiMin1 As Double
    Private _aiMax1 As Double
    Private _textValue3 As String
    Private _textValue4 As String
    Private _doubleValue9 As Double
    Private _doubleValue10 As Double
    Private _aiMin2 As Double
    Private _aiMax2 As Double
    Private _textValue5 As String
    Private _textValue6 As String
    Private _doubleValue13 As Double
    Private _doubleValue14 As Double
    Private _aiMin3 As Double
    Private _aiMax3 As Double
    Private _textValue7 As String
    Private _textValue8 As String
    Private _doubleValue17 As Double
    Private _doubleValue18 As Double
    Private _aiMin4 As Double
    Private _aiMax4 As Double
    Private _textValue9 As String
    Private _textValue10 As String
    Private _doubleValue21 As Double
    Private _doubleValue22 As Double
    Private _aiMin5 As Double
    Private _aiMax5 As Double
    Private _textValue11 As String
    Private _textValue12 As String
    ''' <summary>
    ''' This is Nothing until set, and Path.Combine throws ArgumentNullException if handed
    ''' Nothing.
    ''' </summary>
    Private _saveFolder As String
    Private _registerAddress2 As UInteger
    ''' <summary>
    ''' Turning user text straight into a UInteger with CUInt or UInteger.Parse throws on a
    ''' minus sign or on anything above 4294967295. Neither conversion limits the value to the 0
    ''' to 65535 a single register holds.
    ''' </summary>
    Private _enteredValue As UInteger
    Private _currentPanelState As String
    Private _uintValue5 As UInteger
    Private _uintValue6 As UInteger
    ''' <summary>
    ''' This is a plain Button reference, not WithEvents. Storing a control here neither
    ''' attaches nor removes any handler, and it keeps that control reachable until the field is
    ''' cleared.
    ''' </summary>
    Private _button1 As System.Windows.Forms.Button
    Private _coilAddress As UInteger
    Private _descriptionValues As List(Of String)
    Private _uintValue8 As UInteger
    Private _uintValue9 As UInteger
    Private _doubleValue25 As Double
    Private _batteryVoltageValue As Double
    Private _doubleValue27 As Double
    Private _doWriteValue As UInteger
    Private _button2 As System.Windows.Forms.Button
#End Region

End Class
