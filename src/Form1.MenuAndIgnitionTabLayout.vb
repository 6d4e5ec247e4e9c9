Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        CType(Me.Ign1Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgn1Tps2.SuspendLayout()
        CType(Me.Ign1Tps2Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxIgn1Tps1.SuspendLayout()
        CType(Me.Ign1Tps1Angle20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ign1Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IgnMap1Points, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPvParameters.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.Pv2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv2Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvMap2Points, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        CType(Me.Pv1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvMap1Points, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvDeviation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvOpenPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvClosePosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SolenoidOutput.SuspendLayout()
        Me.GroupBoxDutySol.SuspendLayout()
        CType(Me.SolAngle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolAngle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SolRpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPowerJet.SuspendLayout()
        CType(Me.PowerJetOffTps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJetOnRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJetOnTps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJetOffRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SolOutputType.SuspendLayout()
        CType(Me.PulsesPerRev, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RevLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.TpsClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TpsOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.ShiftKillTime, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown481, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown482, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown483, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown485, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown487, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown488, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown489, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown490, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown491, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown494, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown495, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown496, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown497, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown498, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown499, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown500, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown501, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown502, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown503, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown504, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown505, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown506, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown507, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown508, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown509, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown510, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown511, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown512, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.NumericUpDown513, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown514, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown515, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown516, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown517, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown518, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown519, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown520, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown521, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown522, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown523, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown524, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown525, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown526, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown527, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown528, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown529, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown530, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown531, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown532, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown533, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown534, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown535, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown536, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown537, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown538, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown540, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown542, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown543, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown544, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.NumericUpDown545, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown546, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown547, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown550, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown552, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown553, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown557, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown558, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown559, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown560, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown561, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown562, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown563, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown564, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown565, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown566, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown567, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown568, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown569, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown570, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown571, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown572, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown576, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown577, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown124, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown144, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1272, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(113, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(113, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.AccessibleName = "Monitor"
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ConnectToolStripMenuItem.Text = "Monitor"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabIgnParameters)
        Me.TabControl1.Controls.Add(Me.TabPvParameters)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 91)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1222, 868)
        Me.TabControl1.TabIndex = 45
        '
        'TabIgnParameters
        '
        Me.TabIgnParameters.Controls.Add(Me.DynamicTps)
        Me.TabIgnParameters.Controls.Add(Me.TpsEnable)
        Me.TabIgnParameters.Controls.Add(Me.TctMode)
        Me.TabIgnParameters.Controls.Add(Me.Label84)
        Me.TabIgnParameters.Controls.Add(Me.DelayComp)
        Me.TabIgnParameters.Controls.Add(Me.Label160)
        Me.TabIgnParameters.Controls.Add(Me.Advance2)
        Me.TabIgnParameters.Controls.Add(Me.Label159)
        Me.TabIgnParameters.Controls.Add(Me.Advance1)
        Me.TabIgnParameters.Controls.Add(Me.IgnMapSw)
        Me.TabIgnParameters.Controls.Add(Me.Label86)
        Me.TabIgnParameters.Controls.Add(Me.IgnMap)
        Me.TabIgnParameters.Controls.Add(Me.Label89)
        Me.TabIgnParameters.Controls.Add(Me.Advance)
        Me.TabIgnParameters.Controls.Add(Me.Label82)
        Me.TabIgnParameters.Controls.Add(Me.StaticAngle)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox8)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox11)
        Me.TabIgnParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnParameters.Name = "TabIgnParameters"
        Me.TabIgnParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnParameters.Size = New System.Drawing.Size(1214, 842)
        Me.TabIgnParameters.TabIndex = 0
        Me.TabIgnParameters.Text = "Ignition Maps"
        Me.TabIgnParameters.UseVisualStyleBackColor = True
        '
        'DynamicTps
        '
        Me.DynamicTps.AutoSize = True
        Me.DynamicTps.Checked = True
        Me.DynamicTps.CheckState = System.Windows.Forms.CheckState.Checked
        Me.DynamicTps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DynamicTps.Location = New System.Drawing.Point(302, 613)
        Me.DynamicTps.Name = "DynamicTps"
        Me.DynamicTps.Size = New System.Drawing.Size(102, 17)
        Me.DynamicTps.TabIndex = 249
        Me.DynamicTps.Text = "Dynamic TPS"
        Me.DynamicTps.UseVisualStyleBackColor = True
        '
        'TpsEnable
        '
        Me.TpsEnable.AutoSize = True
        Me.TpsEnable.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TpsEnable.Location = New System.Drawing.Point(18, 590)
        Me.TpsEnable.Name = "TpsEnable"
        Me.TpsEnable.Size = New System.Drawing.Size(70, 17)
        Me.TpsEnable.TabIndex = 200
        Me.TpsEnable.Text = "3D Map"
        Me.TpsEnable.UseVisualStyleBackColor = True
        '
        'TctMode
        '
        Me.TctMode.AutoSize = True
        Me.TctMode.Checked = True
        Me.TctMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TctMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TctMode.Location = New System.Drawing.Point(303, 590)
        Me.TctMode.Name = "TctMode"
        Me.TctMode.Size = New System.Drawing.Size(84, 17)
        Me.TctMode.TabIndex = 238
        Me.TctMode.Text = "TCT mode"
        Me.TctMode.UseVisualStyleBackColor = True
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label84.Location = New System.Drawing.Point(79, 789)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(147, 13)
        Me.Label84.TabIndex = 248
        Me.Label84.Text = "Delay Compensation [us]"
        '
        'DelayComp
        '
        Me.DelayComp.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.DelayComp.Location = New System.Drawing.Point(18, 789)
        Me.DelayComp.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.DelayComp.Name = "DelayComp"
        Me.DelayComp.Size = New System.Drawing.Size(55, 20)
        Me.DelayComp.TabIndex = 247
        Me.DelayComp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DelayComp.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label160.Location = New System.Drawing.Point(79, 765)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(109, 13)
        Me.Label160.TabIndex = 246
        Me.Label160.Text = "Advance Out 2 [°]"
        '
        'Advance2
        '
        Me.Advance2.DecimalPlaces = 1
        Me.Advance2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance2.Location = New System.Drawing.Point(18, 763)
        Me.Advance2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance2.Name = "Advance2"
        Me.Advance2.Size = New System.Drawing.Size(55, 20)
        Me.Advance2.TabIndex = 245
        Me.Advance2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label159.Location = New System.Drawing.Point(79, 739)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(109, 13)
        Me.Label159.TabIndex = 244
        Me.Label159.Text = "Advance Out 1 [°]"
        '
        'Advance1
        '
        Me.Advance1.DecimalPlaces = 1
        Me.Advance1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance1.Location = New System.Drawing.Point(18, 737)
        Me.Advance1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance1.Name = "Advance1"
        Me.Advance1.Size = New System.Drawing.Size(55, 20)
        Me.Advance1.TabIndex = 243
        Me.Advance1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IgnMapSw
        '
        Me.IgnMapSw.AutoSize = True
        Me.IgnMapSw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.IgnMapSw.Location = New System.Drawing.Point(18, 613)
        Me.IgnMapSw.Name = "IgnMapSw"
        Me.IgnMapSw.Size = New System.Drawing.Size(118, 17)
        Me.IgnMapSw.TabIndex = 242
        Me.IgnMapSw.Text = "Ign. Map Switch"
        Me.IgnMapSw.UseVisualStyleBackColor = True
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label86.Location = New System.Drawing.Point(79, 638)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(117, 13)
        Me.Label86.TabIndex = 241
        Me.Label86.Text = "Select Ignition Map"
        '
        'IgnMap
        '
        Me.IgnMap.Location = New System.Drawing.Point(18, 636)
        Me.IgnMap.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.IgnMap.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.IgnMap.Name = "IgnMap"
        Me.IgnMap.Size = New System.Drawing.Size(55, 20)
        Me.IgnMap.TabIndex = 240
        Me.IgnMap.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.IgnMap.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label89.Location = New System.Drawing.Point(79, 713)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(74, 13)
        Me.Label89.TabIndex = 239
        Me.Label89.Text = "Advance [°]"
        '
        'Advance
        '
        Me.Advance.DecimalPlaces = 1
        Me.Advance.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance.Location = New System.Drawing.Point(18, 711)
        Me.Advance.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance.Name = "Advance"
        Me.Advance.Size = New System.Drawing.Size(55, 20)
        Me.Advance.TabIndex = 238
        Me.Advance.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label82.Location = New System.Drawing.Point(79, 687)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(93, 13)
        Me.Label82.TabIndex = 229
        Me.Label82.Text = "Static Angle [°]"
        '
        'StaticAngle
        '
        Me.StaticAngle.DecimalPlaces = 1
        Me.StaticAngle.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.StaticAngle.Location = New System.Drawing.Point(18, 685)
        Me.StaticAngle.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.StaticAngle.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StaticAngle.Name = "StaticAngle"
        Me.StaticAngle.Size = New System.Drawing.Size(55, 20)
        Me.StaticAngle.TabIndex = 230
        Me.StaticAngle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StaticAngle.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox8.Controls.Add(Me.Label200)
        Me.GroupBox8.Controls.Add(Me.ButtonMinusIgn2)
        Me.GroupBox8.Controls.Add(Me.ButtonPlusIgn2)
        Me.GroupBox8.Controls.Add(Me.GroupBoxIgn2Tps3)
        Me.GroupBox8.Controls.Add(Me.GroupBoxIgn2Tps2)
        Me.GroupBox8.Controls.Add(Me.GroupBoxIgn2Tps1)
        Me.GroupBox8.Controls.Add(Me.IgnMap2Points)
        Me.GroupBox8.Controls.Add(Me.Label158)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(6, 289)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(1202, 277)
        Me.GroupBox8.TabIndex = 191
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Ignition Map #2"
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label200.Location = New System.Drawing.Point(242, 19)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(28, 13)
        Me.Label200.TabIndex = 233
        Me.Label200.Text = "deg"
        '
        'ButtonMinusIgn2
        '
        Me.ButtonMinusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonMinusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonMinusIgn2.Location = New System.Drawing.Point(216, 17)
        Me.ButtonMinusIgn2.Name = "ButtonMinusIgn2"
        Me.ButtonMinusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonMinusIgn2.TabIndex = 232
        Me.ButtonMinusIgn2.Text = "-"
        Me.ButtonMinusIgn2.UseVisualStyleBackColor = True
        '
        'ButtonPlusIgn2
        '
        Me.ButtonPlusIgn2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonPlusIgn2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ButtonPlusIgn2.Location = New System.Drawing.Point(190, 17)
        Me.ButtonPlusIgn2.Name = "ButtonPlusIgn2"
        Me.ButtonPlusIgn2.Size = New System.Drawing.Size(20, 20)
        Me.ButtonPlusIgn2.TabIndex = 231
        Me.ButtonPlusIgn2.Text = "+"
        Me.ButtonPlusIgn2.UseVisualStyleBackColor = True
        '
        'GroupBoxIgn2Tps3
        '
        Me.GroupBoxIgn2Tps3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle20)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm20)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label136)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle19)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm19)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label137)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle18)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm18)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label138)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle17)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm17)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label139)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle16)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm16)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label140)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle15)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm15)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label141)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle14)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm14)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label142)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle13)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm13)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label143)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle12)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle11)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle10)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle9)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle8)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle7)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle6)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle5)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle4)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle3)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle2)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm12)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm11)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm10)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm9)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm8)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm7)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm6)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm5)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm4)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm3)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm2)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label28)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label29)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label30)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label31)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Rpm1)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Ign2Tps3Angle1)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label32)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label33)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label34)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label35)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label36)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label37)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label38)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label39)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label57)
        Me.GroupBoxIgn2Tps3.Controls.Add(Me.Label58)
        Me.GroupBoxIgn2Tps3.Location = New System.Drawing.Point(6, 42)
        Me.GroupBoxIgn2Tps3.Name = "GroupBoxIgn2Tps3"
        Me.GroupBoxIgn2Tps3.Size = New System.Drawing.Size(1189, 74)
        Me.GroupBoxIgn2Tps3.TabIndex = 227
        Me.GroupBoxIgn2Tps3.TabStop = False
        Me.GroupBoxIgn2Tps3.Text = "TPS 100%"
        '
        'Ign2Tps3Angle20
        '
        Me.Ign2Tps3Angle20.DecimalPlaces = 1
        Me.Ign2Tps3Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle20.Location = New System.Drawing.Point(1089, 48)
        Me.Ign2Tps3Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle20.Name = "Ign2Tps3Angle20"
        Me.Ign2Tps3Angle20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle20.TabIndex = 272
        Me.Ign2Tps3Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle20.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm20
        '
        Me.Ign2Tps3Rpm20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm20.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm20.Location = New System.Drawing.Point(1089, 27)
        Me.Ign2Tps3Rpm20.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm20.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm20.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm20.Name = "Ign2Tps3Rpm20"
        Me.Ign2Tps3Rpm20.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm20.TabIndex = 271
        Me.Ign2Tps3Rpm20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm20.Value = New Decimal(New Integer() {13800, 0, 0, 0})
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label136.Location = New System.Drawing.Point(1086, 14)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(46, 13)
        Me.Label136.TabIndex = 270
        Me.Label136.Text = "Point 20"
        '
        'Ign2Tps3Angle19
        '
        Me.Ign2Tps3Angle19.DecimalPlaces = 1
        Me.Ign2Tps3Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle19.Location = New System.Drawing.Point(1032, 48)
        Me.Ign2Tps3Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle19.Name = "Ign2Tps3Angle19"
        Me.Ign2Tps3Angle19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle19.TabIndex = 269
        Me.Ign2Tps3Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Angle19.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Ign2Tps3Rpm19
        '
        Me.Ign2Tps3Rpm19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Rpm19.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm19.Location = New System.Drawing.Point(1032, 27)
        Me.Ign2Tps3Rpm19.Margin = New System.Windows.Forms.Padding(1)
        Me.Ign2Tps3Rpm19.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.Ign2Tps3Rpm19.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.Ign2Tps3Rpm19.Name = "Ign2Tps3Rpm19"
        Me.Ign2Tps3Rpm19.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Rpm19.TabIndex = 268
        Me.Ign2Tps3Rpm19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Tps3Rpm19.Value = New Decimal(New Integer() {13700, 0, 0, 0})
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label137.Location = New System.Drawing.Point(1029, 14)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(46, 13)
        Me.Label137.TabIndex = 267
        Me.Label137.Text = "Point 19"
        '
        'Ign2Tps3Angle18
        '
        Me.Ign2Tps3Angle18.DecimalPlaces = 1
        Me.Ign2Tps3Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Tps3Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Tps3Angle18.Location = New System.Drawing.Point(975, 48)
        Me.Ign2Tps3Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Tps3Angle18.Name = "Ign2Tps3Angle18"
        Me.Ign2Tps3Angle18.Size = New System.Drawing.Size(55, 20)
        Me.Ign2Tps3Angle18.TabIndex = 266
        Me.Ign2Tps3Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
