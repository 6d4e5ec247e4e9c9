Imports System.IO.Ports

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ConnectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabIgnParameters = New System.Windows.Forms.TabPage
        Me.DynamicTps = New System.Windows.Forms.CheckBox
        Me.TpsEnable = New System.Windows.Forms.CheckBox
        Me.TctMode = New System.Windows.Forms.CheckBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.DelayComp = New System.Windows.Forms.NumericUpDown
        Me.Label160 = New System.Windows.Forms.Label
        Me.Advance2 = New System.Windows.Forms.NumericUpDown
        Me.Label159 = New System.Windows.Forms.Label
        Me.Advance1 = New System.Windows.Forms.NumericUpDown
        Me.IgnMapSw = New System.Windows.Forms.CheckBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.IgnMap = New System.Windows.Forms.NumericUpDown
        Me.Label89 = New System.Windows.Forms.Label
        Me.Advance = New System.Windows.Forms.NumericUpDown
        Me.Label82 = New System.Windows.Forms.Label
        Me.StaticAngle = New System.Windows.Forms.NumericUpDown
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.ButtonMinusIgn2 = New System.Windows.Forms.Button
        Me.ButtonPlusIgn2 = New System.Windows.Forms.Button
        Me.GroupBoxIgn2Tps3 = New System.Windows.Forms.GroupBox
        Me.Ign2Tps3Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label136 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label137 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label138 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label139 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label140 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label141 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label142 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label143 = New System.Windows.Forms.Label
        Me.Ign2Tps3Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Ign2Tps3Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps3Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBoxIgn2Tps2 = New System.Windows.Forms.GroupBox
        Me.Ign2Tps2Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label144 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label161 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label162 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label163 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label164 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label169 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label170 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label171 = New System.Windows.Forms.Label
        Me.Ign2Tps2Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Ign2Tps2Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps2Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.GroupBoxIgn2Tps1 = New System.Windows.Forms.GroupBox
        Me.Ign2Tps1Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label172 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label173 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label174 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label175 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label176 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label177 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label178 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label179 = New System.Windows.Forms.Label
        Me.Ign2Tps1Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Ign2Tps1Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign2Tps1Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.IgnMap2Points = New System.Windows.Forms.NumericUpDown
        Me.Label158 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label199 = New System.Windows.Forms.Label
        Me.ButtonMinusIgn1 = New System.Windows.Forms.Button
        Me.ButtonPlusIgn1 = New System.Windows.Forms.Button
        Me.GroupBoxIgn1Tps3 = New System.Windows.Forms.GroupBox
        Me.Ign1Tps3Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label44 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Ign1Tps3Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ign1Tps3Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps3Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBoxIgn1Tps2 = New System.Windows.Forms.GroupBox
        Me.Ign1Tps2Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label49 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label51 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label53 = New System.Windows.Forms.Label
        Me.Ign1Tps2Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Ign1Tps2Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps2Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.GroupBoxIgn1Tps1 = New System.Windows.Forms.GroupBox
        Me.Ign1Tps1Angle20 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm20 = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle19 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm19 = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle18 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm18 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle17 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm17 = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle16 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm16 = New System.Windows.Forms.NumericUpDown
        Me.Label76 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle15 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm15 = New System.Windows.Forms.NumericUpDown
        Me.Label77 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle14 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm14 = New System.Windows.Forms.NumericUpDown
        Me.Label78 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle13 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm13 = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.Ign1Tps1Angle12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm12 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm11 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm10 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm9 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Ign1Tps1Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Ign1Tps1Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.IgnMap1Points = New System.Windows.Forms.NumericUpDown
        Me.Label135 = New System.Windows.Forms.Label
        Me.TabPvParameters = New System.Windows.Forms.TabPage
        Me.PvMapSw = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Pv2Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Pv2Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Pv2Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PvMap2Points = New System.Windows.Forms.NumericUpDown
        Me.ButtonTestPvOpen = New System.Windows.Forms.Button
        Me.ButtonTestPvClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Pv1Angle8 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle7 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle6 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle5 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle4 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle3 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle2 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm6 = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Pv1Rpm1 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm2 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm3 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm4 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Angle1 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm5 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm7 = New System.Windows.Forms.NumericUpDown
        Me.Pv1Rpm8 = New System.Windows.Forms.NumericUpDown
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.PvMap1Points = New System.Windows.Forms.NumericUpDown
        Me.PowerUpTest = New System.Windows.Forms.CheckBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.PvDeviation = New System.Windows.Forms.NumericUpDown
        Me.Label92 = New System.Windows.Forms.Label
        Me.PvOpenPosition = New System.Windows.Forms.NumericUpDown
        Me.Label91 = New System.Windows.Forms.Label
        Me.PvClosePosition = New System.Windows.Forms.NumericUpDown
        Me.Label90 = New System.Windows.Forms.Label
        Me.PvMap = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SolenoidOutput = New System.Windows.Forms.GroupBox
        Me.GroupBoxDutySol = New System.Windows.Forms.GroupBox
        Me.SolAngle8 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm1 = New System.Windows.Forms.NumericUpDown
        Me.SolAngle7 = New System.Windows.Forms.NumericUpDown
        Me.Label198 = New System.Windows.Forms.Label
        Me.SolAngle6 = New System.Windows.Forms.NumericUpDown
        Me.Label197 = New System.Windows.Forms.Label
        Me.SolAngle5 = New System.Windows.Forms.NumericUpDown
        Me.Label196 = New System.Windows.Forms.Label
        Me.SolAngle4 = New System.Windows.Forms.NumericUpDown
        Me.Label195 = New System.Windows.Forms.Label
        Me.SolAngle3 = New System.Windows.Forms.NumericUpDown
        Me.Label194 = New System.Windows.Forms.Label
        Me.SolAngle2 = New System.Windows.Forms.NumericUpDown
        Me.Label193 = New System.Windows.Forms.Label
        Me.SolRpm6 = New System.Windows.Forms.NumericUpDown
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.SolRpm8 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm7 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm2 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm5 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm3 = New System.Windows.Forms.NumericUpDown
        Me.SolAngle1 = New System.Windows.Forms.NumericUpDown
        Me.SolRpm4 = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxPowerJet = New System.Windows.Forms.GroupBox
        Me.PowerJetOffTps = New System.Windows.Forms.NumericUpDown
        Me.PowerJetOnRpm = New System.Windows.Forms.NumericUpDown
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.PowerJetOnTps = New System.Windows.Forms.NumericUpDown
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.PowerJetOffRpm = New System.Windows.Forms.NumericUpDown
        Me.SolOutputType = New System.Windows.Forms.GroupBox
        Me.PowerJetEnable = New System.Windows.Forms.CheckBox
        Me.DutySolenoidEnable = New System.Windows.Forms.CheckBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.PulsesPerRev = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.RevLimit = New System.Windows.Forms.NumericUpDown
        Me.Label87 = New System.Windows.Forms.Label
        Me.ShiftLight = New System.Windows.Forms.NumericUpDown
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.ButtonCalibrateTpsClose = New System.Windows.Forms.Button
        Me.TpsClose = New System.Windows.Forms.NumericUpDown
        Me.Label371 = New System.Windows.Forms.Label
        Me.ButtonCalibrateTpsOpen = New System.Windows.Forms.Button
        Me.TpsOpen = New System.Windows.Forms.NumericUpDown
        Me.Label370 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.SmartShift = New System.Windows.Forms.CheckBox
        Me.ShiftKillTime = New System.Windows.Forms.NumericUpDown
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBoxFTconnect = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBoxAVRconnect = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBoxSoftwareVer = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ButtonProgram = New System.Windows.Forms.Button
        Me.LabelProgram = New System.Windows.Forms.Label
        Me.LabelRead = New System.Windows.Forms.Label
        Me.ButtonRead = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label275 = New System.Windows.Forms.Label
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.NumericUpDown481 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown482 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown483 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown484 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown485 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown486 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown487 = New System.Windows.Forms.NumericUpDown
        Me.Label278 = New System.Windows.Forms.Label
        Me.NumericUpDown488 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown489 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown490 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown491 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown492 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown493 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown494 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown495 = New System.Windows.Forms.NumericUpDown
        Me.Label279 = New System.Windows.Forms.Label
        Me.NumericUpDown496 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown497 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown498 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown499 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown500 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown501 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown502 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown503 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown504 = New System.Windows.Forms.NumericUpDown
        Me.Label280 = New System.Windows.Forms.Label
        Me.Label281 = New System.Windows.Forms.Label
        Me.NumericUpDown505 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown506 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown507 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown508 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown509 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown510 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown511 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown512 = New System.Windows.Forms.NumericUpDown
        Me.Label282 = New System.Windows.Forms.Label
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.Label285 = New System.Windows.Forms.Label
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.Label292 = New System.Windows.Forms.Label
        Me.NumericUpDown513 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown514 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown515 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown516 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown517 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown518 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown519 = New System.Windows.Forms.NumericUpDown
        Me.Label293 = New System.Windows.Forms.Label
        Me.NumericUpDown520 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown521 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown522 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown523 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown524 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown525 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown526 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown527 = New System.Windows.Forms.NumericUpDown
        Me.Label294 = New System.Windows.Forms.Label
        Me.NumericUpDown528 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown529 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown530 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown531 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown532 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown533 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown534 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown535 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown536 = New System.Windows.Forms.NumericUpDown
        Me.Label295 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.NumericUpDown537 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown538 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown539 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown540 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown541 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown542 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown543 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown544 = New System.Windows.Forms.NumericUpDown
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label305 = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.Label307 = New System.Windows.Forms.Label
        Me.NumericUpDown545 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown546 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown547 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown548 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown549 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown550 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown551 = New System.Windows.Forms.NumericUpDown
        Me.Label308 = New System.Windows.Forms.Label
        Me.NumericUpDown552 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown553 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown554 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown555 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown556 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown557 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown558 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown559 = New System.Windows.Forms.NumericUpDown
        Me.Label309 = New System.Windows.Forms.Label
        Me.NumericUpDown560 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown561 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown562 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown563 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown564 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown565 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown566 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown567 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown568 = New System.Windows.Forms.NumericUpDown
        Me.Label310 = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.NumericUpDown569 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown570 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown571 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown572 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown573 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown574 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown575 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown576 = New System.Windows.Forms.NumericUpDown
        Me.Label312 = New System.Windows.Forms.Label
        Me.Label313 = New System.Windows.Forms.Label
        Me.Label314 = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label316 = New System.Windows.Forms.Label
        Me.Label317 = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.NumericUpDown577 = New System.Windows.Forms.NumericUpDown
        Me.LabelProgramProgress = New System.Windows.Forms.Label
        Me.LabelReadProgress = New System.Windows.Forms.Label
        Me.ProgressBar = New System.Windows.Forms.ProgressBar
        Me.NumericUpDown121 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown122 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown123 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown124 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown125 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown126 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown127 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown128 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown129 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown130 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown131 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown132 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown133 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown134 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown135 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown136 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown137 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown138 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown139 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown140 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown141 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown142 = New System.Windows.Forms.NumericUpDown
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.NumericUpDown143 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown144 = New System.Windows.Forms.NumericUpDown
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabIgnParameters.SuspendLayout()
        CType(Me.DelayComp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Advance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBoxIgn2Tps3.SuspendLayout()
        CType(Me.Ign2Tps3Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgn2Tps2.SuspendLayout()
        CType(Me.Ign2Tps2Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgn2Tps1.SuspendLayout()
        CType(Me.Ign2Tps1Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign2Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap2Points, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBoxIgn1Tps3.SuspendLayout()
        CType(Me.Ign1Tps3Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
    End Sub
End Class
