Partial Public Class form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OctetTextbox1 = New System.Windows.Forms.TextBox()
        Me.OctetTextbox4 = New System.Windows.Forms.TextBox()
        Me.OctetTextbox2 = New System.Windows.Forms.TextBox()
        Me.OctetTextbox3 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.cidrTextbox = New System.Windows.Forms.TextBox()
        Me.newSubnetButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Network = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.bitLabel = New System.Windows.Forms.Label()
        Me.clearFormButton = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.branchATextBox = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sub0Octet1Network = New System.Windows.Forms.TextBox()
        Me.N00 = New System.Windows.Forms.TextBox()
        Me.N10 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.F20 = New System.Windows.Forms.TextBox()
        Me.F00 = New System.Windows.Forms.TextBox()
        Me.F10 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.L20 = New System.Windows.Forms.TextBox()
        Me.L00 = New System.Windows.Forms.TextBox()
        Me.L10 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.B20 = New System.Windows.Forms.TextBox()
        Me.B00 = New System.Windows.Forms.TextBox()
        Me.B10 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.sub0Bit = New System.Windows.Forms.TextBox()
        Me.sub1Octet1Network = New System.Windows.Forms.TextBox()
        Me.N21 = New System.Windows.Forms.TextBox()
        Me.N01 = New System.Windows.Forms.TextBox()
        Me.N11 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.F21 = New System.Windows.Forms.TextBox()
        Me.F01 = New System.Windows.Forms.TextBox()
        Me.F11 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.L21 = New System.Windows.Forms.TextBox()
        Me.L01 = New System.Windows.Forms.TextBox()
        Me.L11 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.B21 = New System.Windows.Forms.TextBox()
        Me.B01 = New System.Windows.Forms.TextBox()
        Me.B11 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.sub2Octet1Network = New System.Windows.Forms.TextBox()
        Me.N22 = New System.Windows.Forms.TextBox()
        Me.N02 = New System.Windows.Forms.TextBox()
        Me.N12 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.F22 = New System.Windows.Forms.TextBox()
        Me.F02 = New System.Windows.Forms.TextBox()
        Me.F12 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox99 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.L22 = New System.Windows.Forms.TextBox()
        Me.L02 = New System.Windows.Forms.TextBox()
        Me.L12 = New System.Windows.Forms.TextBox()
        Me.TextBox94 = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.B22 = New System.Windows.Forms.TextBox()
        Me.B02 = New System.Windows.Forms.TextBox()
        Me.B12 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.sub3Octet1Network = New System.Windows.Forms.TextBox()
        Me.N23 = New System.Windows.Forms.TextBox()
        Me.N03 = New System.Windows.Forms.TextBox()
        Me.N13 = New System.Windows.Forms.TextBox()
        Me.TextBox144 = New System.Windows.Forms.TextBox()
        Me.TextBox143 = New System.Windows.Forms.TextBox()
        Me.TextBox142 = New System.Windows.Forms.TextBox()
        Me.TextBox141 = New System.Windows.Forms.TextBox()
        Me.F23 = New System.Windows.Forms.TextBox()
        Me.F03 = New System.Windows.Forms.TextBox()
        Me.F13 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.TextBox136 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.TextBox134 = New System.Windows.Forms.TextBox()
        Me.L23 = New System.Windows.Forms.TextBox()
        Me.L03 = New System.Windows.Forms.TextBox()
        Me.L13 = New System.Windows.Forms.TextBox()
        Me.TextBox130 = New System.Windows.Forms.TextBox()
        Me.TextBox129 = New System.Windows.Forms.TextBox()
        Me.TextBox128 = New System.Windows.Forms.TextBox()
        Me.TextBox127 = New System.Windows.Forms.TextBox()
        Me.B23 = New System.Windows.Forms.TextBox()
        Me.B03 = New System.Windows.Forms.TextBox()
        Me.B13 = New System.Windows.Forms.TextBox()
        Me.TextBox123 = New System.Windows.Forms.TextBox()
        Me.TextBox122 = New System.Windows.Forms.TextBox()
        Me.TextBox121 = New System.Windows.Forms.TextBox()
        Me.sub4Octet1Network = New System.Windows.Forms.TextBox()
        Me.N24 = New System.Windows.Forms.TextBox()
        Me.N04 = New System.Windows.Forms.TextBox()
        Me.N14 = New System.Windows.Forms.TextBox()
        Me.TextBox180 = New System.Windows.Forms.TextBox()
        Me.TextBox179 = New System.Windows.Forms.TextBox()
        Me.TextBox178 = New System.Windows.Forms.TextBox()
        Me.TextBox177 = New System.Windows.Forms.TextBox()
        Me.F24 = New System.Windows.Forms.TextBox()
        Me.F04 = New System.Windows.Forms.TextBox()
        Me.F14 = New System.Windows.Forms.TextBox()
        Me.TextBox173 = New System.Windows.Forms.TextBox()
        Me.TextBox172 = New System.Windows.Forms.TextBox()
        Me.TextBox171 = New System.Windows.Forms.TextBox()
        Me.TextBox170 = New System.Windows.Forms.TextBox()
        Me.L24 = New System.Windows.Forms.TextBox()
        Me.L04 = New System.Windows.Forms.TextBox()
        Me.L14 = New System.Windows.Forms.TextBox()
        Me.TextBox166 = New System.Windows.Forms.TextBox()
        Me.TextBox165 = New System.Windows.Forms.TextBox()
        Me.TextBox164 = New System.Windows.Forms.TextBox()
        Me.TextBox163 = New System.Windows.Forms.TextBox()
        Me.B24 = New System.Windows.Forms.TextBox()
        Me.B04 = New System.Windows.Forms.TextBox()
        Me.B14 = New System.Windows.Forms.TextBox()
        Me.TextBox159 = New System.Windows.Forms.TextBox()
        Me.TextBox158 = New System.Windows.Forms.TextBox()
        Me.TextBox157 = New System.Windows.Forms.TextBox()
        Me.sub5Octet1Network = New System.Windows.Forms.TextBox()
        Me.N26 = New System.Windows.Forms.TextBox()
        Me.N06 = New System.Windows.Forms.TextBox()
        Me.N16 = New System.Windows.Forms.TextBox()
        Me.TextBox216 = New System.Windows.Forms.TextBox()
        Me.TextBox215 = New System.Windows.Forms.TextBox()
        Me.TextBox214 = New System.Windows.Forms.TextBox()
        Me.TextBox213 = New System.Windows.Forms.TextBox()
        Me.F26 = New System.Windows.Forms.TextBox()
        Me.F06 = New System.Windows.Forms.TextBox()
        Me.F16 = New System.Windows.Forms.TextBox()
        Me.TextBox209 = New System.Windows.Forms.TextBox()
        Me.TextBox208 = New System.Windows.Forms.TextBox()
        Me.TextBox207 = New System.Windows.Forms.TextBox()
        Me.TextBox206 = New System.Windows.Forms.TextBox()
        Me.L26 = New System.Windows.Forms.TextBox()
        Me.L06 = New System.Windows.Forms.TextBox()
        Me.L16 = New System.Windows.Forms.TextBox()
        Me.TextBox202 = New System.Windows.Forms.TextBox()
        Me.TextBox201 = New System.Windows.Forms.TextBox()
        Me.TextBox200 = New System.Windows.Forms.TextBox()
        Me.TextBox199 = New System.Windows.Forms.TextBox()
        Me.B26 = New System.Windows.Forms.TextBox()
        Me.B06 = New System.Windows.Forms.TextBox()
        Me.B16 = New System.Windows.Forms.TextBox()
        Me.TextBox195 = New System.Windows.Forms.TextBox()
        Me.TextBox194 = New System.Windows.Forms.TextBox()
        Me.TextBox193 = New System.Windows.Forms.TextBox()
        Me.TextBox229 = New System.Windows.Forms.TextBox()
        Me.N25 = New System.Windows.Forms.TextBox()
        Me.N05 = New System.Windows.Forms.TextBox()
        Me.N15 = New System.Windows.Forms.TextBox()
        Me.TextBox225 = New System.Windows.Forms.TextBox()
        Me.TextBox224 = New System.Windows.Forms.TextBox()
        Me.TextBox223 = New System.Windows.Forms.TextBox()
        Me.TextBox222 = New System.Windows.Forms.TextBox()
        Me.F25 = New System.Windows.Forms.TextBox()
        Me.F05 = New System.Windows.Forms.TextBox()
        Me.F15 = New System.Windows.Forms.TextBox()
        Me.TextBox218 = New System.Windows.Forms.TextBox()
        Me.TextBox217 = New System.Windows.Forms.TextBox()
        Me.TextBox185 = New System.Windows.Forms.TextBox()
        Me.TextBox184 = New System.Windows.Forms.TextBox()
        Me.L25 = New System.Windows.Forms.TextBox()
        Me.L05 = New System.Windows.Forms.TextBox()
        Me.L15 = New System.Windows.Forms.TextBox()
        Me.TextBox149 = New System.Windows.Forms.TextBox()
        Me.TextBox148 = New System.Windows.Forms.TextBox()
        Me.TextBox147 = New System.Windows.Forms.TextBox()
        Me.TextBox146 = New System.Windows.Forms.TextBox()
        Me.B25 = New System.Windows.Forms.TextBox()
        Me.B05 = New System.Windows.Forms.TextBox()
        Me.B15 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.SF5 = New System.Windows.Forms.TextBox()
        Me.SF4 = New System.Windows.Forms.TextBox()
        Me.SF3 = New System.Windows.Forms.TextBox()
        Me.SF2 = New System.Windows.Forms.TextBox()
        Me.SF1 = New System.Windows.Forms.TextBox()
        Me.SF0 = New System.Windows.Forms.TextBox()
        Me.SF6 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.hqTextBox = New System.Windows.Forms.TextBox()
        Me.branchBTextBox = New System.Windows.Forms.TextBox()
        Me.hqVlan2TextBox = New System.Windows.Forms.TextBox()
        Me.hqVlan1TextBox = New System.Windows.Forms.TextBox()
        Me.hqVlan3TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan3TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan2TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan3 = New System.Windows.Forms.TextBox()
        Me.branchBVlan2TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan2 = New System.Windows.Forms.TextBox()
        Me.branchBVlan1TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan1 = New System.Windows.Forms.TextBox()
        Me.branchBVlan3TextBox = New System.Windows.Forms.TextBox()
        Me.branchAVlan1TextBox = New System.Windows.Forms.TextBox()
        Me.vlanPanel = New System.Windows.Forms.Panel()
        Me.N20 = New System.Windows.Forms.TextBox()
        Me.twoVlanRadio = New System.Windows.Forms.RadioButton()
        Me.threeVlanRadio = New System.Windows.Forms.RadioButton()
        Me.noVlanRadio = New System.Windows.Forms.RadioButton()
        Me.twoTierRadio = New System.Windows.Forms.RadioButton()
        Me.threeTierRadio = New System.Windows.Forms.RadioButton()
        Me.numberOfVlansGroupBox = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.S2 = New System.Windows.Forms.TextBox()
        Me.S1 = New System.Windows.Forms.TextBox()
        Me.S0 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.U000 = New System.Windows.Forms.TextBox()
        Me.FTB2 = New System.Windows.Forms.TextBox()
        Me.FTL02 = New System.Windows.Forms.TextBox()
        Me.FTL12 = New System.Windows.Forms.TextBox()
        Me.TextBox233 = New System.Windows.Forms.TextBox()
        Me.FTL22 = New System.Windows.Forms.TextBox()
        Me.FTB1 = New System.Windows.Forms.TextBox()
        Me.TextBox553 = New System.Windows.Forms.TextBox()
        Me.TextBox235 = New System.Windows.Forms.TextBox()
        Me.TextBox552 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox551 = New System.Windows.Forms.TextBox()
        Me.TextBox236 = New System.Windows.Forms.TextBox()
        Me.TextBox550 = New System.Windows.Forms.TextBox()
        Me.FTN11 = New System.Windows.Forms.TextBox()
        Me.TextBox549 = New System.Windows.Forms.TextBox()
        Me.U014 = New System.Windows.Forms.TextBox()
        Me.TextBox548 = New System.Windows.Forms.TextBox()
        Me.TextBox417 = New System.Windows.Forms.TextBox()
        Me.TextBox547 = New System.Windows.Forms.TextBox()
        Me.U013 = New System.Windows.Forms.TextBox()
        Me.TextBox546 = New System.Windows.Forms.TextBox()
        Me.FTN00 = New System.Windows.Forms.TextBox()
        Me.FTB22 = New System.Windows.Forms.TextBox()
        Me.U015 = New System.Windows.Forms.TextBox()
        Me.FTF12 = New System.Windows.Forms.TextBox()
        Me.FTN10 = New System.Windows.Forms.TextBox()
        Me.FTB02 = New System.Windows.Forms.TextBox()
        Me.U095 = New System.Windows.Forms.TextBox()
        Me.FTF02 = New System.Windows.Forms.TextBox()
        Me.TextBox423 = New System.Windows.Forms.TextBox()
        Me.FTB12 = New System.Windows.Forms.TextBox()
        Me.U003 = New System.Windows.Forms.TextBox()
        Me.FTF22 = New System.Windows.Forms.TextBox()
        Me.TextBox425 = New System.Windows.Forms.TextBox()
        Me.TextBox539 = New System.Windows.Forms.TextBox()
        Me.TextBox538 = New System.Windows.Forms.TextBox()
        Me.TextBox427 = New System.Windows.Forms.TextBox()
        Me.TextBox537 = New System.Windows.Forms.TextBox()
        Me.TextBox428 = New System.Windows.Forms.TextBox()
        Me.TextBox536 = New System.Windows.Forms.TextBox()
        Me.TextBox429 = New System.Windows.Forms.TextBox()
        Me.TextBox535 = New System.Windows.Forms.TextBox()
        Me.TextBox430 = New System.Windows.Forms.TextBox()
        Me.TextBox534 = New System.Windows.Forms.TextBox()
        Me.FTF20 = New System.Windows.Forms.TextBox()
        Me.FTN20 = New System.Windows.Forms.TextBox()
        Me.TextBox432 = New System.Windows.Forms.TextBox()
        Me.TextBox532 = New System.Windows.Forms.TextBox()
        Me.FTF00 = New System.Windows.Forms.TextBox()
        Me.TextBox531 = New System.Windows.Forms.TextBox()
        Me.U011 = New System.Windows.Forms.TextBox()
        Me.FTN12 = New System.Windows.Forms.TextBox()
        Me.FTF10 = New System.Windows.Forms.TextBox()
        Me.FTS20 = New System.Windows.Forms.TextBox()
        Me.U010 = New System.Windows.Forms.TextBox()
        Me.FTN03 = New System.Windows.Forms.TextBox()
        Me.TextBox437 = New System.Windows.Forms.TextBox()
        Me.FTS00 = New System.Windows.Forms.TextBox()
        Me.U012 = New System.Windows.Forms.TextBox()
        Me.FTN22 = New System.Windows.Forms.TextBox()
        Me.TextBox439 = New System.Windows.Forms.TextBox()
        Me.FTS10 = New System.Windows.Forms.TextBox()
        Me.U096 = New System.Windows.Forms.TextBox()
        Me.TextBox524 = New System.Windows.Forms.TextBox()
        Me.TextBox441 = New System.Windows.Forms.TextBox()
        Me.TextBox523 = New System.Windows.Forms.TextBox()
        Me.TextBox442 = New System.Windows.Forms.TextBox()
        Me.TextBox522 = New System.Windows.Forms.TextBox()
        Me.TextBox443 = New System.Windows.Forms.TextBox()
        Me.TextBox521 = New System.Windows.Forms.TextBox()
        Me.TextBox444 = New System.Windows.Forms.TextBox()
        Me.TextBox520 = New System.Windows.Forms.TextBox()
        Me.FTL20 = New System.Windows.Forms.TextBox()
        Me.TextBox519 = New System.Windows.Forms.TextBox()
        Me.TextBox446 = New System.Windows.Forms.TextBox()
        Me.TextBox518 = New System.Windows.Forms.TextBox()
        Me.FTL00 = New System.Windows.Forms.TextBox()
        Me.TextBox517 = New System.Windows.Forms.TextBox()
        Me.U008 = New System.Windows.Forms.TextBox()
        Me.FTB11 = New System.Windows.Forms.TextBox()
        Me.FTL10 = New System.Windows.Forms.TextBox()
        Me.FTS21 = New System.Windows.Forms.TextBox()
        Me.U007 = New System.Windows.Forms.TextBox()
        Me.FTB01 = New System.Windows.Forms.TextBox()
        Me.TextBox451 = New System.Windows.Forms.TextBox()
        Me.FTS01 = New System.Windows.Forms.TextBox()
        Me.U009 = New System.Windows.Forms.TextBox()
        Me.FTB21 = New System.Windows.Forms.TextBox()
        Me.TextBox453 = New System.Windows.Forms.TextBox()
        Me.FTS11 = New System.Windows.Forms.TextBox()
        Me.U097 = New System.Windows.Forms.TextBox()
        Me.TextBox510 = New System.Windows.Forms.TextBox()
        Me.TextBox455 = New System.Windows.Forms.TextBox()
        Me.TextBox509 = New System.Windows.Forms.TextBox()
        Me.TextBox456 = New System.Windows.Forms.TextBox()
        Me.TextBox508 = New System.Windows.Forms.TextBox()
        Me.TextBox457 = New System.Windows.Forms.TextBox()
        Me.TextBox507 = New System.Windows.Forms.TextBox()
        Me.TextBox458 = New System.Windows.Forms.TextBox()
        Me.TextBox506 = New System.Windows.Forms.TextBox()
        Me.FTB20 = New System.Windows.Forms.TextBox()
        Me.TextBox505 = New System.Windows.Forms.TextBox()
        Me.TextBox460 = New System.Windows.Forms.TextBox()
        Me.TextBox504 = New System.Windows.Forms.TextBox()
        Me.FTB00 = New System.Windows.Forms.TextBox()
        Me.TextBox503 = New System.Windows.Forms.TextBox()
        Me.U005 = New System.Windows.Forms.TextBox()
        Me.FTL11 = New System.Windows.Forms.TextBox()
        Me.FTB10 = New System.Windows.Forms.TextBox()
        Me.FTS22 = New System.Windows.Forms.TextBox()
        Me.U004 = New System.Windows.Forms.TextBox()
        Me.FTL01 = New System.Windows.Forms.TextBox()
        Me.TextBox465 = New System.Windows.Forms.TextBox()
        Me.FTS02 = New System.Windows.Forms.TextBox()
        Me.U006 = New System.Windows.Forms.TextBox()
        Me.FTL21 = New System.Windows.Forms.TextBox()
        Me.TextBox467 = New System.Windows.Forms.TextBox()
        Me.FTS12 = New System.Windows.Forms.TextBox()
        Me.U098 = New System.Windows.Forms.TextBox()
        Me.TextBox496 = New System.Windows.Forms.TextBox()
        Me.TextBox469 = New System.Windows.Forms.TextBox()
        Me.TextBox495 = New System.Windows.Forms.TextBox()
        Me.TextBox470 = New System.Windows.Forms.TextBox()
        Me.TextBox494 = New System.Windows.Forms.TextBox()
        Me.FTB0 = New System.Windows.Forms.TextBox()
        Me.TextBox493 = New System.Windows.Forms.TextBox()
        Me.TextBox472 = New System.Windows.Forms.TextBox()
        Me.TextBox492 = New System.Windows.Forms.TextBox()
        Me.TextBox473 = New System.Windows.Forms.TextBox()
        Me.TextBox491 = New System.Windows.Forms.TextBox()
        Me.TextBox474 = New System.Windows.Forms.TextBox()
        Me.TextBox490 = New System.Windows.Forms.TextBox()
        Me.FTN21 = New System.Windows.Forms.TextBox()
        Me.FTSF0 = New System.Windows.Forms.TextBox()
        Me.U002 = New System.Windows.Forms.TextBox()
        Me.FTF11 = New System.Windows.Forms.TextBox()
        Me.FTN02 = New System.Windows.Forms.TextBox()
        Me.FTSF1 = New System.Windows.Forms.TextBox()
        Me.U001 = New System.Windows.Forms.TextBox()
        Me.FTF01 = New System.Windows.Forms.TextBox()
        Me.TextBox479 = New System.Windows.Forms.TextBox()
        Me.FTSF2 = New System.Windows.Forms.TextBox()
        Me.U099 = New System.Windows.Forms.TextBox()
        Me.FTF21 = New System.Windows.Forms.TextBox()
        Me.TextBox481 = New System.Windows.Forms.TextBox()
        Me.box2Label0 = New System.Windows.Forms.Label()
        Me.box2Label2 = New System.Windows.Forms.Label()
        Me.TextBox483 = New System.Windows.Forms.TextBox()
        Me.TextBox482 = New System.Windows.Forms.TextBox()
        Me.box2Label1 = New System.Windows.Forms.Label()
        Me.TextBox268 = New System.Windows.Forms.TextBox()
        Me.TextBox269 = New System.Windows.Forms.TextBox()
        Me.TextBox270 = New System.Windows.Forms.TextBox()
        Me.U214 = New System.Windows.Forms.TextBox()
        Me.U213 = New System.Windows.Forms.TextBox()
        Me.U215 = New System.Windows.Forms.TextBox()
        Me.TextBox274 = New System.Windows.Forms.TextBox()
        Me.U203 = New System.Windows.Forms.TextBox()
        Me.U200 = New System.Windows.Forms.TextBox()
        Me.TextBox277 = New System.Windows.Forms.TextBox()
        Me.TextBox278 = New System.Windows.Forms.TextBox()
        Me.TextBox279 = New System.Windows.Forms.TextBox()
        Me.U211 = New System.Windows.Forms.TextBox()
        Me.U210 = New System.Windows.Forms.TextBox()
        Me.U212 = New System.Windows.Forms.TextBox()
        Me.TextBox283 = New System.Windows.Forms.TextBox()
        Me.TextBox284 = New System.Windows.Forms.TextBox()
        Me.TextBox285 = New System.Windows.Forms.TextBox()
        Me.TextBox286 = New System.Windows.Forms.TextBox()
        Me.U208 = New System.Windows.Forms.TextBox()
        Me.U207 = New System.Windows.Forms.TextBox()
        Me.U209 = New System.Windows.Forms.TextBox()
        Me.TextBox290 = New System.Windows.Forms.TextBox()
        Me.TextBox291 = New System.Windows.Forms.TextBox()
        Me.TextBox292 = New System.Windows.Forms.TextBox()
        Me.TextBox293 = New System.Windows.Forms.TextBox()
        Me.U205 = New System.Windows.Forms.TextBox()
        Me.U204 = New System.Windows.Forms.TextBox()
        Me.U206 = New System.Windows.Forms.TextBox()
        Me.TextBox297 = New System.Windows.Forms.TextBox()
        Me.TextBox298 = New System.Windows.Forms.TextBox()
        Me.TextBox299 = New System.Windows.Forms.TextBox()
        Me.TextBox300 = New System.Windows.Forms.TextBox()
        Me.U202 = New System.Windows.Forms.TextBox()
        Me.U201 = New System.Windows.Forms.TextBox()
        Me.TextBox303 = New System.Windows.Forms.TextBox()
        Me.box4Label2 = New System.Windows.Forms.Label()
        Me.box4Label1 = New System.Windows.Forms.Label()
        Me.box4Label0 = New System.Windows.Forms.Label()
        Me.TTSF2 = New System.Windows.Forms.TextBox()
        Me.TTSF1 = New System.Windows.Forms.TextBox()
        Me.TTSF0 = New System.Windows.Forms.TextBox()
        Me.TextBox307 = New System.Windows.Forms.TextBox()
        Me.TextBox308 = New System.Windows.Forms.TextBox()
        Me.TextBox309 = New System.Windows.Forms.TextBox()
        Me.TTS12 = New System.Windows.Forms.TextBox()
        Me.TTS02 = New System.Windows.Forms.TextBox()
        Me.TTS22 = New System.Windows.Forms.TextBox()
        Me.TextBox313 = New System.Windows.Forms.TextBox()
        Me.TextBox314 = New System.Windows.Forms.TextBox()
        Me.TextBox315 = New System.Windows.Forms.TextBox()
        Me.TextBox316 = New System.Windows.Forms.TextBox()
        Me.TTS11 = New System.Windows.Forms.TextBox()
        Me.TTS01 = New System.Windows.Forms.TextBox()
        Me.TTS21 = New System.Windows.Forms.TextBox()
        Me.TextBox320 = New System.Windows.Forms.TextBox()
        Me.TextBox321 = New System.Windows.Forms.TextBox()
        Me.TextBox322 = New System.Windows.Forms.TextBox()
        Me.TextBox323 = New System.Windows.Forms.TextBox()
        Me.TTS10 = New System.Windows.Forms.TextBox()
        Me.TTS00 = New System.Windows.Forms.TextBox()
        Me.TTS20 = New System.Windows.Forms.TextBox()
        Me.TextBox327 = New System.Windows.Forms.TextBox()
        Me.TTN20 = New System.Windows.Forms.TextBox()
        Me.TextBox329 = New System.Windows.Forms.TextBox()
        Me.TextBox330 = New System.Windows.Forms.TextBox()
        Me.TextBox331 = New System.Windows.Forms.TextBox()
        Me.TTB12 = New System.Windows.Forms.TextBox()
        Me.TTB02 = New System.Windows.Forms.TextBox()
        Me.TTB22 = New System.Windows.Forms.TextBox()
        Me.TextBox335 = New System.Windows.Forms.TextBox()
        Me.TextBox336 = New System.Windows.Forms.TextBox()
        Me.TextBox337 = New System.Windows.Forms.TextBox()
        Me.TextBox338 = New System.Windows.Forms.TextBox()
        Me.TTL12 = New System.Windows.Forms.TextBox()
        Me.TTL02 = New System.Windows.Forms.TextBox()
        Me.TTL22 = New System.Windows.Forms.TextBox()
        Me.TextBox342 = New System.Windows.Forms.TextBox()
        Me.TextBox343 = New System.Windows.Forms.TextBox()
        Me.TextBox344 = New System.Windows.Forms.TextBox()
        Me.TextBox345 = New System.Windows.Forms.TextBox()
        Me.TTF12 = New System.Windows.Forms.TextBox()
        Me.TTF02 = New System.Windows.Forms.TextBox()
        Me.TTF22 = New System.Windows.Forms.TextBox()
        Me.TextBox349 = New System.Windows.Forms.TextBox()
        Me.TextBox350 = New System.Windows.Forms.TextBox()
        Me.TextBox351 = New System.Windows.Forms.TextBox()
        Me.TextBox352 = New System.Windows.Forms.TextBox()
        Me.TTN12 = New System.Windows.Forms.TextBox()
        Me.TTN02 = New System.Windows.Forms.TextBox()
        Me.TTN22 = New System.Windows.Forms.TextBox()
        Me.TextBox356 = New System.Windows.Forms.TextBox()
        Me.TextBox357 = New System.Windows.Forms.TextBox()
        Me.TextBox358 = New System.Windows.Forms.TextBox()
        Me.TextBox359 = New System.Windows.Forms.TextBox()
        Me.TTB11 = New System.Windows.Forms.TextBox()
        Me.TTB01 = New System.Windows.Forms.TextBox()
        Me.TTB21 = New System.Windows.Forms.TextBox()
        Me.TextBox363 = New System.Windows.Forms.TextBox()
        Me.TextBox364 = New System.Windows.Forms.TextBox()
        Me.TextBox365 = New System.Windows.Forms.TextBox()
        Me.TextBox366 = New System.Windows.Forms.TextBox()
        Me.TTL11 = New System.Windows.Forms.TextBox()
        Me.TTL01 = New System.Windows.Forms.TextBox()
        Me.TTL21 = New System.Windows.Forms.TextBox()
        Me.TextBox370 = New System.Windows.Forms.TextBox()
        Me.TextBox371 = New System.Windows.Forms.TextBox()
        Me.TextBox372 = New System.Windows.Forms.TextBox()
        Me.TextBox373 = New System.Windows.Forms.TextBox()
        Me.TTF11 = New System.Windows.Forms.TextBox()
        Me.TTF01 = New System.Windows.Forms.TextBox()
        Me.TTF21 = New System.Windows.Forms.TextBox()
        Me.TextBox377 = New System.Windows.Forms.TextBox()
        Me.TextBox378 = New System.Windows.Forms.TextBox()
        Me.TextBox379 = New System.Windows.Forms.TextBox()
        Me.TextBox380 = New System.Windows.Forms.TextBox()
        Me.TTN11 = New System.Windows.Forms.TextBox()
        Me.TTN01 = New System.Windows.Forms.TextBox()
        Me.TTN21 = New System.Windows.Forms.TextBox()
        Me.TextBox384 = New System.Windows.Forms.TextBox()
        Me.TTB0 = New System.Windows.Forms.TextBox()
        Me.TextBox386 = New System.Windows.Forms.TextBox()
        Me.TextBox387 = New System.Windows.Forms.TextBox()
        Me.TextBox388 = New System.Windows.Forms.TextBox()
        Me.TTB10 = New System.Windows.Forms.TextBox()
        Me.TTB00 = New System.Windows.Forms.TextBox()
        Me.TTB20 = New System.Windows.Forms.TextBox()
        Me.TextBox392 = New System.Windows.Forms.TextBox()
        Me.TextBox393 = New System.Windows.Forms.TextBox()
        Me.TextBox394 = New System.Windows.Forms.TextBox()
        Me.TextBox395 = New System.Windows.Forms.TextBox()
        Me.TTL10 = New System.Windows.Forms.TextBox()
        Me.TTL00 = New System.Windows.Forms.TextBox()
        Me.TTL20 = New System.Windows.Forms.TextBox()
        Me.TextBox399 = New System.Windows.Forms.TextBox()
        Me.TextBox400 = New System.Windows.Forms.TextBox()
        Me.TextBox401 = New System.Windows.Forms.TextBox()
        Me.TextBox402 = New System.Windows.Forms.TextBox()
        Me.TTF10 = New System.Windows.Forms.TextBox()
        Me.TTF00 = New System.Windows.Forms.TextBox()
        Me.TTF20 = New System.Windows.Forms.TextBox()
        Me.TextBox406 = New System.Windows.Forms.TextBox()
        Me.TextBox407 = New System.Windows.Forms.TextBox()
        Me.TextBox408 = New System.Windows.Forms.TextBox()
        Me.TextBox409 = New System.Windows.Forms.TextBox()
        Me.TTN10 = New System.Windows.Forms.TextBox()
        Me.TTN00 = New System.Windows.Forms.TextBox()
        Me.TextBox412 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TTB2 = New System.Windows.Forms.TextBox()
        Me.TTB1 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.STB2 = New System.Windows.Forms.TextBox()
        Me.TextBox220 = New System.Windows.Forms.TextBox()
        Me.STB1 = New System.Windows.Forms.TextBox()
        Me.TextBox221 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TextBox226 = New System.Windows.Forms.TextBox()
        Me.STN11 = New System.Windows.Forms.TextBox()
        Me.U114 = New System.Windows.Forms.TextBox()
        Me.TextBox168 = New System.Windows.Forms.TextBox()
        Me.U113 = New System.Windows.Forms.TextBox()
        Me.STN00 = New System.Windows.Forms.TextBox()
        Me.U115 = New System.Windows.Forms.TextBox()
        Me.STN10 = New System.Windows.Forms.TextBox()
        Me.TextBox238 = New System.Windows.Forms.TextBox()
        Me.TextBox161 = New System.Windows.Forms.TextBox()
        Me.U103 = New System.Windows.Forms.TextBox()
        Me.TextBox160 = New System.Windows.Forms.TextBox()
        Me.U100 = New System.Windows.Forms.TextBox()
        Me.TextBox156 = New System.Windows.Forms.TextBox()
        Me.TextBox241 = New System.Windows.Forms.TextBox()
        Me.TextBox155 = New System.Windows.Forms.TextBox()
        Me.TextBox242 = New System.Windows.Forms.TextBox()
        Me.STF20 = New System.Windows.Forms.TextBox()
        Me.TextBox243 = New System.Windows.Forms.TextBox()
        Me.STF00 = New System.Windows.Forms.TextBox()
        Me.U111 = New System.Windows.Forms.TextBox()
        Me.STF10 = New System.Windows.Forms.TextBox()
        Me.U110 = New System.Windows.Forms.TextBox()
        Me.TextBox151 = New System.Windows.Forms.TextBox()
        Me.U112 = New System.Windows.Forms.TextBox()
        Me.TextBox150 = New System.Windows.Forms.TextBox()
        Me.TextBox247 = New System.Windows.Forms.TextBox()
        Me.TextBox145 = New System.Windows.Forms.TextBox()
        Me.TextBox248 = New System.Windows.Forms.TextBox()
        Me.TextBox140 = New System.Windows.Forms.TextBox()
        Me.TextBox249 = New System.Windows.Forms.TextBox()
        Me.STL20 = New System.Windows.Forms.TextBox()
        Me.TextBox250 = New System.Windows.Forms.TextBox()
        Me.STL00 = New System.Windows.Forms.TextBox()
        Me.U108 = New System.Windows.Forms.TextBox()
        Me.STL10 = New System.Windows.Forms.TextBox()
        Me.U107 = New System.Windows.Forms.TextBox()
        Me.TextBox132 = New System.Windows.Forms.TextBox()
        Me.U109 = New System.Windows.Forms.TextBox()
        Me.TextBox131 = New System.Windows.Forms.TextBox()
        Me.TextBox254 = New System.Windows.Forms.TextBox()
        Me.TextBox126 = New System.Windows.Forms.TextBox()
        Me.TextBox255 = New System.Windows.Forms.TextBox()
        Me.TextBox125 = New System.Windows.Forms.TextBox()
        Me.TextBox256 = New System.Windows.Forms.TextBox()
        Me.STB20 = New System.Windows.Forms.TextBox()
        Me.TextBox257 = New System.Windows.Forms.TextBox()
        Me.STB00 = New System.Windows.Forms.TextBox()
        Me.U105 = New System.Windows.Forms.TextBox()
        Me.STB10 = New System.Windows.Forms.TextBox()
        Me.U104 = New System.Windows.Forms.TextBox()
        Me.TextBox118 = New System.Windows.Forms.TextBox()
        Me.U106 = New System.Windows.Forms.TextBox()
        Me.TextBox117 = New System.Windows.Forms.TextBox()
        Me.TextBox261 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.TextBox262 = New System.Windows.Forms.TextBox()
        Me.STB0 = New System.Windows.Forms.TextBox()
        Me.TextBox263 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox264 = New System.Windows.Forms.TextBox()
        Me.STN21 = New System.Windows.Forms.TextBox()
        Me.U102 = New System.Windows.Forms.TextBox()
        Me.STN01 = New System.Windows.Forms.TextBox()
        Me.U101 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox267 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.box3Label2 = New System.Windows.Forms.Label()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.box3Label1 = New System.Windows.Forms.Label()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.box3Label0 = New System.Windows.Forms.Label()
        Me.STF21 = New System.Windows.Forms.TextBox()
        Me.STSF2 = New System.Windows.Forms.TextBox()
        Me.STF01 = New System.Windows.Forms.TextBox()
        Me.STSF1 = New System.Windows.Forms.TextBox()
        Me.STF11 = New System.Windows.Forms.TextBox()
        Me.STSF0 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox196 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox197 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox198 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.STS12 = New System.Windows.Forms.TextBox()
        Me.STL21 = New System.Windows.Forms.TextBox()
        Me.STS02 = New System.Windows.Forms.TextBox()
        Me.STL01 = New System.Windows.Forms.TextBox()
        Me.STS22 = New System.Windows.Forms.TextBox()
        Me.STL11 = New System.Windows.Forms.TextBox()
        Me.TextBox210 = New System.Windows.Forms.TextBox()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox186 = New System.Windows.Forms.TextBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox187 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox188 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.STS11 = New System.Windows.Forms.TextBox()
        Me.STB21 = New System.Windows.Forms.TextBox()
        Me.STS01 = New System.Windows.Forms.TextBox()
        Me.STB01 = New System.Windows.Forms.TextBox()
        Me.STS21 = New System.Windows.Forms.TextBox()
        Me.STB11 = New System.Windows.Forms.TextBox()
        Me.TextBox192 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox169 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox174 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox175 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.STS10 = New System.Windows.Forms.TextBox()
        Me.STN22 = New System.Windows.Forms.TextBox()
        Me.STS00 = New System.Windows.Forms.TextBox()
        Me.STN02 = New System.Windows.Forms.TextBox()
        Me.STS20 = New System.Windows.Forms.TextBox()
        Me.STN12 = New System.Windows.Forms.TextBox()
        Me.TextBox183 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.STN20 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.STF22 = New System.Windows.Forms.TextBox()
        Me.STB12 = New System.Windows.Forms.TextBox()
        Me.STF02 = New System.Windows.Forms.TextBox()
        Me.STB02 = New System.Windows.Forms.TextBox()
        Me.STF12 = New System.Windows.Forms.TextBox()
        Me.STB22 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.STL22 = New System.Windows.Forms.TextBox()
        Me.STL12 = New System.Windows.Forms.TextBox()
        Me.STL02 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.WAN1 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBox228 = New System.Windows.Forms.TextBox()
        Me.TextBox232 = New System.Windows.Forms.TextBox()
        Me.TextBox234 = New System.Windows.Forms.TextBox()
        Me.TextBox237 = New System.Windows.Forms.TextBox()
        Me.TextBox239 = New System.Windows.Forms.TextBox()
        Me.WANS11 = New System.Windows.Forms.TextBox()
        Me.WANS01 = New System.Windows.Forms.TextBox()
        Me.WANS21 = New System.Windows.Forms.TextBox()
        Me.TextBox246 = New System.Windows.Forms.TextBox()
        Me.TextBox251 = New System.Windows.Forms.TextBox()
        Me.TextBox252 = New System.Windows.Forms.TextBox()
        Me.TextBox253 = New System.Windows.Forms.TextBox()
        Me.WANS10 = New System.Windows.Forms.TextBox()
        Me.WANS00 = New System.Windows.Forms.TextBox()
        Me.WANS20 = New System.Windows.Forms.TextBox()
        Me.TextBox265 = New System.Windows.Forms.TextBox()
        Me.WANN20 = New System.Windows.Forms.TextBox()
        Me.TextBox271 = New System.Windows.Forms.TextBox()
        Me.WANN00 = New System.Windows.Forms.TextBox()
        Me.WANN10 = New System.Windows.Forms.TextBox()
        Me.TextBox275 = New System.Windows.Forms.TextBox()
        Me.TextBox276 = New System.Windows.Forms.TextBox()
        Me.TextBox280 = New System.Windows.Forms.TextBox()
        Me.TextBox281 = New System.Windows.Forms.TextBox()
        Me.WANF20 = New System.Windows.Forms.TextBox()
        Me.WANF00 = New System.Windows.Forms.TextBox()
        Me.WANF10 = New System.Windows.Forms.TextBox()
        Me.TextBox289 = New System.Windows.Forms.TextBox()
        Me.TextBox294 = New System.Windows.Forms.TextBox()
        Me.TextBox295 = New System.Windows.Forms.TextBox()
        Me.TextBox296 = New System.Windows.Forms.TextBox()
        Me.WANL20 = New System.Windows.Forms.TextBox()
        Me.WANL00 = New System.Windows.Forms.TextBox()
        Me.WANL10 = New System.Windows.Forms.TextBox()
        Me.TextBox416 = New System.Windows.Forms.TextBox()
        Me.TextBox418 = New System.Windows.Forms.TextBox()
        Me.TextBox419 = New System.Windows.Forms.TextBox()
        Me.TextBox420 = New System.Windows.Forms.TextBox()
        Me.TextBox421 = New System.Windows.Forms.TextBox()
        Me.TextBox422 = New System.Windows.Forms.TextBox()
        Me.TextBox424 = New System.Windows.Forms.TextBox()
        Me.WANB20 = New System.Windows.Forms.TextBox()
        Me.WANB11 = New System.Windows.Forms.TextBox()
        Me.WANB00 = New System.Windows.Forms.TextBox()
        Me.WANB01 = New System.Windows.Forms.TextBox()
        Me.WANB10 = New System.Windows.Forms.TextBox()
        Me.WANB21 = New System.Windows.Forms.TextBox()
        Me.TextBox438 = New System.Windows.Forms.TextBox()
        Me.TextBox440 = New System.Windows.Forms.TextBox()
        Me.TextBox445 = New System.Windows.Forms.TextBox()
        Me.TextBox447 = New System.Windows.Forms.TextBox()
        Me.TextBox448 = New System.Windows.Forms.TextBox()
        Me.TextBox449 = New System.Windows.Forms.TextBox()
        Me.WAN0 = New System.Windows.Forms.TextBox()
        Me.TextBox452 = New System.Windows.Forms.TextBox()
        Me.TextBox454 = New System.Windows.Forms.TextBox()
        Me.WANL11 = New System.Windows.Forms.TextBox()
        Me.WANN21 = New System.Windows.Forms.TextBox()
        Me.WANL01 = New System.Windows.Forms.TextBox()
        Me.WANN01 = New System.Windows.Forms.TextBox()
        Me.WANL21 = New System.Windows.Forms.TextBox()
        Me.WANN11 = New System.Windows.Forms.TextBox()
        Me.TextBox468 = New System.Windows.Forms.TextBox()
        Me.TextBox471 = New System.Windows.Forms.TextBox()
        Me.TextBox475 = New System.Windows.Forms.TextBox()
        Me.TextBox476 = New System.Windows.Forms.TextBox()
        Me.TextBox477 = New System.Windows.Forms.TextBox()
        Me.TextBox478 = New System.Windows.Forms.TextBox()
        Me.TextBox480 = New System.Windows.Forms.TextBox()
        Me.TextBox484 = New System.Windows.Forms.TextBox()
        Me.WANF11 = New System.Windows.Forms.TextBox()
        Me.WANF21 = New System.Windows.Forms.TextBox()
        Me.WANF01 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.U315 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.U314 = New System.Windows.Forms.TextBox()
        Me.U313 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.U303 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.U301 = New System.Windows.Forms.TextBox()
        Me.U302 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.U306 = New System.Windows.Forms.TextBox()
        Me.U304 = New System.Windows.Forms.TextBox()
        Me.U305 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.U309 = New System.Windows.Forms.TextBox()
        Me.U307 = New System.Windows.Forms.TextBox()
        Me.U308 = New System.Windows.Forms.TextBox()
        Me.TextBox119 = New System.Windows.Forms.TextBox()
        Me.TextBox120 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox133 = New System.Windows.Forms.TextBox()
        Me.U312 = New System.Windows.Forms.TextBox()
        Me.U310 = New System.Windows.Forms.TextBox()
        Me.U311 = New System.Windows.Forms.TextBox()
        Me.TextBox153 = New System.Windows.Forms.TextBox()
        Me.TextBox154 = New System.Windows.Forms.TextBox()
        Me.TextBox162 = New System.Windows.Forms.TextBox()
        Me.U300 = New System.Windows.Forms.TextBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheatSheetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.vlanPanel.SuspendLayout()
        Me.numberOfVlansGroupBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OctetTextbox1
        '
        Me.OctetTextbox1.Location = New System.Drawing.Point(14, 46)
        Me.OctetTextbox1.Name = "OctetTextbox1"
        Me.OctetTextbox1.Size = New System.Drawing.Size(44, 20)
        Me.OctetTextbox1.TabIndex = 0
        Me.OctetTextbox1.Tag = "start"
        '
        'OctetTextbox4
        '
        Me.OctetTextbox4.Location = New System.Drawing.Point(194, 46)
        Me.OctetTextbox4.Name = "OctetTextbox4"
        Me.OctetTextbox4.Size = New System.Drawing.Size(44, 20)
        Me.OctetTextbox4.TabIndex = 3
        Me.OctetTextbox4.Tag = "start"
        '
        'OctetTextbox2
        '
        Me.OctetTextbox2.Location = New System.Drawing.Point(74, 46)
        Me.OctetTextbox2.Name = "OctetTextbox2"
        Me.OctetTextbox2.Size = New System.Drawing.Size(44, 20)
        Me.OctetTextbox2.TabIndex = 1
        Me.OctetTextbox2.Tag = "start"
        '
        'OctetTextbox3
        '
        Me.OctetTextbox3.Location = New System.Drawing.Point(134, 46)
        Me.OctetTextbox3.Name = "OctetTextbox3"
        Me.OctetTextbox3.Size = New System.Drawing.Size(44, 20)
        Me.OctetTextbox3.TabIndex = 2
        Me.OctetTextbox3.Tag = "start"
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(61, 45)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(10, 22)
        Me.TextBox5.TabIndex = 4
        Me.TextBox5.TabStop = False
        Me.TextBox5.Tag = "Period"
        Me.TextBox5.Text = "."
        '
        'TextBox6
        '
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(121, 45)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(10, 22)
        Me.TextBox6.TabIndex = 5
        Me.TextBox6.TabStop = False
        Me.TextBox6.Tag = "Period"
        Me.TextBox6.Text = "."
        '
        'TextBox7
        '
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(181, 45)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(10, 22)
        Me.TextBox7.TabIndex = 6
        Me.TextBox7.TabStop = False
        Me.TextBox7.Tag = "Period"
        Me.TextBox7.Text = "."
        '
        'TextBox8
        '
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(241, 45)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(10, 22)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.TabStop = False
        Me.TextBox8.Tag = "Period"
        Me.TextBox8.Text = "/"
        '
        'cidrTextbox
        '
        Me.cidrTextbox.Location = New System.Drawing.Point(254, 46)
        Me.cidrTextbox.Name = "cidrTextbox"
        Me.cidrTextbox.Size = New System.Drawing.Size(44, 20)
        Me.cidrTextbox.TabIndex = 4
        Me.cidrTextbox.Tag = "start"
        '
        'newSubnetButton
        '
        Me.newSubnetButton.Location = New System.Drawing.Point(1030, 43)
        Me.newSubnetButton.Name = "newSubnetButton"
        Me.newSubnetButton.Size = New System.Drawing.Size(93, 33)
        Me.newSubnetButton.TabIndex = 5
        Me.newSubnetButton.Text = "Fill Form"
        Me.newSubnetButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Subnet 0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 187)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Subnet 1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 216)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Subnet 2"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 245)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Subnet 3"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 274)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Subnet 4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 343)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Last Subnet"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 321)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "..."
        '
        'Network
        '
        Me.Network.AutoSize = True
        Me.Network.Location = New System.Drawing.Point(143, 128)
        Me.Network.Name = "Network"
        Me.Network.Size = New System.Drawing.Size(63, 13)
        Me.Network.TabIndex = 17
        Me.Network.Text = "Network IP:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(364, 128)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "First IP:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(582, 128)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(43, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Last IP:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(805, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Broadcast:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(1027, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Subnet Mask:"
        '
        'bitLabel
        '
        Me.bitLabel.AutoSize = True
        Me.bitLabel.Location = New System.Drawing.Point(84, 128)
        Me.bitLabel.Name = "bitLabel"
        Me.bitLabel.Size = New System.Drawing.Size(22, 13)
        Me.bitLabel.TabIndex = 22
        Me.bitLabel.Text = "Bit:"
        '
        'clearFormButton
        '
        Me.clearFormButton.Location = New System.Drawing.Point(1140, 43)
        Me.clearFormButton.Name = "clearFormButton"
        Me.clearFormButton.Size = New System.Drawing.Size(93, 33)
        Me.clearFormButton.TabIndex = 6
        Me.clearFormButton.Text = "Clear Form"
        Me.clearFormButton.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(603, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 13)
        Me.Label8.TabIndex = 240
        Me.Label8.Text = "Branch A"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(753, 28)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 241
        Me.Label13.Text = "HQ"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(874, 28)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 13)
        Me.Label14.TabIndex = 242
        Me.Label14.Text = "Branch B"
        '
        'branchATextBox
        '
        Me.branchATextBox.Location = New System.Drawing.Point(600, 45)
        Me.branchATextBox.Name = "branchATextBox"
        Me.branchATextBox.Size = New System.Drawing.Size(57, 20)
        Me.branchATextBox.TabIndex = 7
        Me.branchATextBox.Tag = "start"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 304)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 246
        Me.Label15.Text = "Subnet 5"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(15, 29)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(103, 13)
        Me.Label16.TabIndex = 283
        Me.Label16.Text = "Subnet For Address:"
        '
        'sub0Octet1Network
        '
        Me.sub0Octet1Network.Location = New System.Drawing.Point(146, 154)
        Me.sub0Octet1Network.Name = "sub0Octet1Network"
        Me.sub0Octet1Network.Size = New System.Drawing.Size(44, 20)
        Me.sub0Octet1Network.TabIndex = 11
        Me.sub0Octet1Network.TabStop = False
        Me.sub0Octet1Network.Tag = "octet1"
        '
        'N00
        '
        Me.N00.Location = New System.Drawing.Point(200, 154)
        Me.N00.Name = "N00"
        Me.N00.Size = New System.Drawing.Size(44, 20)
        Me.N00.TabIndex = 12
        Me.N00.TabStop = False
        Me.N00.Tag = "octet2"
        '
        'N10
        '
        Me.N10.Location = New System.Drawing.Point(254, 154)
        Me.N10.Name = "N10"
        Me.N10.Size = New System.Drawing.Size(44, 20)
        Me.N10.TabIndex = 13
        Me.N10.Tag = "octet3"
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(190, 153)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(10, 22)
        Me.TextBox3.TabIndex = 27
        Me.TextBox3.TabStop = False
        Me.TextBox3.Tag = "Period"
        Me.TextBox3.Text = "."
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
    End Sub

End Class
