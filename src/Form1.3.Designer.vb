Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        CType(Me.Pv1Group3Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.Pv1Group1Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1Group1Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pv1NrPoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Deviation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OpenPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClosePosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PvMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.PowerJet1OffTps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJet1OnTps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJet1OffRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PowerJet1OnRpm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        CType(Me.DutyJet2Group3Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group3Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.DutyJet2Group2Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group2Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.DutyJet2Group1Tps3Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps3Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps2Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Tps1Angle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DutyJet2Group1Rpm8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.ShiftLight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.TpsClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TpsOpen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.ShiftKillTimeGear6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTimeGear5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTimeGear4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTimeGear3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTimeGear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShiftKillTimeGear1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBoxSpeedGearSensor.SuspendLayout()
        CType(Me.WheelSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpeedGear5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxHondaGearSensor.SuspendLayout()
        CType(Me.Gear3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gear5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.NrPickups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ConnectToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1261, 24)
        Me.MenuStrip1.TabIndex = 37
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(114, 22)
        Me.SaveToolStripMenuItem1.Text = "Save As"
        '
        'ConnectToolStripMenuItem
        '
        Me.ConnectToolStripMenuItem.AccessibleName = "Monitor"
        Me.ConnectToolStripMenuItem.Name = "ConnectToolStripMenuItem"
        Me.ConnectToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ConnectToolStripMenuItem.Text = "Monitor"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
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
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 114)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1249, 836)
        Me.TabControl1.TabIndex = 45
        '
        'TabIgnParameters
        '
        Me.TabIgnParameters.Controls.Add(Me.Label396)
        Me.TabIgnParameters.Controls.Add(Me.Label388)
        Me.TabIgnParameters.Controls.Add(Me.PulsesPerRev)
        Me.TabIgnParameters.Controls.Add(Me.NrPickups)
        Me.TabIgnParameters.Controls.Add(Me.Label387)
        Me.TabIgnParameters.Controls.Add(Me.Advance2)
        Me.TabIgnParameters.Controls.Add(Me.Label85)
        Me.TabIgnParameters.Controls.Add(Me.Advance1)
        Me.TabIgnParameters.Controls.Add(Me.TctMode)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox13)
        Me.TabIgnParameters.Controls.Add(Me.GroupBox5)
        Me.TabIgnParameters.Controls.Add(Me.Label89)
        Me.TabIgnParameters.Controls.Add(Me.Advance)
        Me.TabIgnParameters.Controls.Add(Me.Label86)
        Me.TabIgnParameters.Controls.Add(Me.IgnitionMap)
        Me.TabIgnParameters.Controls.Add(Me.Label84)
        Me.TabIgnParameters.Controls.Add(Me.DelayComp)
        Me.TabIgnParameters.Controls.Add(Me.Label83)
        Me.TabIgnParameters.Controls.Add(Me.RevLimit)
        Me.TabIgnParameters.Controls.Add(Me.Label82)
        Me.TabIgnParameters.Controls.Add(Me.StaticAngle)
        Me.TabIgnParameters.Location = New System.Drawing.Point(4, 22)
        Me.TabIgnParameters.Name = "TabIgnParameters"
        Me.TabIgnParameters.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIgnParameters.Size = New System.Drawing.Size(1241, 810)
        Me.TabIgnParameters.TabIndex = 0
        Me.TabIgnParameters.Text = "Ignition Parameters"
        Me.TabIgnParameters.UseVisualStyleBackColor = True
        '
        'Label388
        '
        Me.Label388.AutoSize = True
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label388.Location = New System.Drawing.Point(1049, 694)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(144, 13)
        Me.Label388.TabIndex = 195
        Me.Label388.Text = "Pulses Per Rev (hidden)"
        Me.Label388.Visible = False
        '
        'PulsesPerRev
        '
        Me.PulsesPerRev.Location = New System.Drawing.Point(988, 692)
        Me.PulsesPerRev.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.PulsesPerRev.Name = "PulsesPerRev"
        Me.PulsesPerRev.Size = New System.Drawing.Size(55, 20)
        Me.PulsesPerRev.TabIndex = 194
        Me.PulsesPerRev.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.PulsesPerRev.Value = New Decimal(New Integer() {1, 0, 0, 0})
        Me.PulsesPerRev.Visible = False
        '
        'Label387
        '
        Me.Label387.AutoSize = True
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label387.Location = New System.Drawing.Point(315, 746)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(99, 13)
        Me.Label387.TabIndex = 193
        Me.Label387.Text = "Advance ch.2[°]"
        '
        'Advance2
        '
        Me.Advance2.DecimalPlaces = 1
        Me.Advance2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance2.Location = New System.Drawing.Point(254, 744)
        Me.Advance2.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance2.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance2.Name = "Advance2"
        Me.Advance2.Size = New System.Drawing.Size(55, 20)
        Me.Advance2.TabIndex = 192
        Me.Advance2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label85.Location = New System.Drawing.Point(315, 720)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(99, 13)
        Me.Label85.TabIndex = 191
        Me.Label85.Text = "Advance ch.1[°]"
        '
        'Advance1
        '
        Me.Advance1.DecimalPlaces = 1
        Me.Advance1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Advance1.Location = New System.Drawing.Point(254, 718)
        Me.Advance1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Advance1.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.Advance1.Name = "Advance1"
        Me.Advance1.Size = New System.Drawing.Size(55, 20)
        Me.Advance1.TabIndex = 190
        Me.Advance1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TctMode
        '
        Me.TctMode.AutoSize = True
        Me.TctMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TctMode.Location = New System.Drawing.Point(484, 721)
        Me.TctMode.Name = "TctMode"
        Me.TctMode.Size = New System.Drawing.Size(84, 17)
        Me.TctMode.TabIndex = 189
        Me.TctMode.Text = "TCT mode"
        Me.TctMode.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Lavender
        Me.GroupBox13.Controls.Add(Me.LabelCopyIgn2Angle)
        Me.GroupBox13.Controls.Add(Me.ButtonCopyIgn2Angle)
        Me.GroupBox13.Controls.Add(Me.Label385)
        Me.GroupBox13.Controls.Add(Me.GroupBox14)
        Me.GroupBox13.Controls.Add(Me.ButtonCopyIgn2Revs)
        Me.GroupBox13.Controls.Add(Me.GroupBox15)
        Me.GroupBox13.Controls.Add(Me.GroupBox16)
        Me.GroupBox13.Controls.Add(Me.NrIgnPoints2)
        Me.GroupBox13.Controls.Add(Me.Label231)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(10, 339)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(1220, 318)
        Me.GroupBox13.TabIndex = 187
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Ignition Map #2"
        '
        'LabelCopyIgn2Angle
        '
        Me.LabelCopyIgn2Angle.AutoSize = True
        Me.LabelCopyIgn2Angle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelCopyIgn2Angle.Location = New System.Drawing.Point(544, 22)
        Me.LabelCopyIgn2Angle.Name = "LabelCopyIgn2Angle"
        Me.LabelCopyIgn2Angle.Size = New System.Drawing.Size(208, 13)
        Me.LabelCopyIgn2Angle.TabIndex = 192
        Me.LabelCopyIgn2Angle.Text = "Copy Angles to Gear Group 2 and 3"
        '
        'ButtonCopyIgn2Angle
        '
        Me.ButtonCopyIgn2Angle.Location = New System.Drawing.Point(518, 18)
        Me.ButtonCopyIgn2Angle.Name = "ButtonCopyIgn2Angle"
        Me.ButtonCopyIgn2Angle.Size = New System.Drawing.Size(20, 20)
        Me.ButtonCopyIgn2Angle.TabIndex = 191
        Me.ButtonCopyIgn2Angle.UseVisualStyleBackColor = True
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label385.Location = New System.Drawing.Point(222, 24)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(199, 13)
        Me.Label385.TabIndex = 190
        Me.Label385.Text = "Copy Revs to Gear Group 2 and 3"
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle25)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle24)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle23)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle22)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle21)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle20)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle19)
        Me.GroupBox14.Controls.Add(Me.Label150)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle18)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle17)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle16)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle15)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle14)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle13)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle12)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle11)
        Me.GroupBox14.Controls.Add(Me.Label151)
        Me.GroupBox14.Controls.Add(Me.Label152)
        Me.GroupBox14.Controls.Add(Me.Label153)
        Me.GroupBox14.Controls.Add(Me.Label154)
        Me.GroupBox14.Controls.Add(Me.Label155)
        Me.GroupBox14.Controls.Add(Me.Label156)
        Me.GroupBox14.Controls.Add(Me.Label157)
        Me.GroupBox14.Controls.Add(Me.Label158)
        Me.GroupBox14.Controls.Add(Me.Label159)
        Me.GroupBox14.Controls.Add(Me.Label160)
        Me.GroupBox14.Controls.Add(Me.Label161)
        Me.GroupBox14.Controls.Add(Me.Label162)
        Me.GroupBox14.Controls.Add(Me.Label163)
        Me.GroupBox14.Controls.Add(Me.Label164)
        Me.GroupBox14.Controls.Add(Me.Label165)
        Me.GroupBox14.Controls.Add(Me.Label166)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm21)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm22)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm23)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm24)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm25)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm16)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm11)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm12)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm13)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm14)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm15)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm17)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm18)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm19)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm20)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle10)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle9)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle8)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm6)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle7)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle6)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle5)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm1)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle4)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm2)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle3)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm3)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle2)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm4)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Angle1)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm5)
        Me.GroupBox14.Controls.Add(Me.Label167)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm7)
        Me.GroupBox14.Controls.Add(Me.Label168)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm8)
        Me.GroupBox14.Controls.Add(Me.Label169)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm9)
        Me.GroupBox14.Controls.Add(Me.Label170)
        Me.GroupBox14.Controls.Add(Me.Ign2Group3Rpm10)
        Me.GroupBox14.Controls.Add(Me.Label171)
        Me.GroupBox14.Controls.Add(Me.Label172)
        Me.GroupBox14.Controls.Add(Me.Label173)
        Me.GroupBox14.Controls.Add(Me.Label174)
        Me.GroupBox14.Controls.Add(Me.Label175)
        Me.GroupBox14.Controls.Add(Me.Label176)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 224)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(1203, 83)
        Me.GroupBox14.TabIndex = 185
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Gear Group 3"
        '
        'Ign2Group3Angle25
        '
        Me.Ign2Group3Angle25.DecimalPlaces = 1
        Me.Ign2Group3Angle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle25.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle25.Location = New System.Drawing.Point(1110, 57)
        Me.Ign2Group3Angle25.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle25.Name = "Ign2Group3Angle25"
        Me.Ign2Group3Angle25.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle25.TabIndex = 180
        Me.Ign2Group3Angle25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle25.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle24
        '
        Me.Ign2Group3Angle24.DecimalPlaces = 1
        Me.Ign2Group3Angle24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle24.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle24.Location = New System.Drawing.Point(1064, 57)
        Me.Ign2Group3Angle24.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle24.Name = "Ign2Group3Angle24"
        Me.Ign2Group3Angle24.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle24.TabIndex = 179
        Me.Ign2Group3Angle24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle24.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle23
        '
        Me.Ign2Group3Angle23.DecimalPlaces = 1
        Me.Ign2Group3Angle23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle23.Location = New System.Drawing.Point(1018, 57)
        Me.Ign2Group3Angle23.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle23.Name = "Ign2Group3Angle23"
        Me.Ign2Group3Angle23.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle23.TabIndex = 178
        Me.Ign2Group3Angle23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle23.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle22
        '
        Me.Ign2Group3Angle22.DecimalPlaces = 1
        Me.Ign2Group3Angle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle22.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle22.Location = New System.Drawing.Point(972, 57)
        Me.Ign2Group3Angle22.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle22.Name = "Ign2Group3Angle22"
        Me.Ign2Group3Angle22.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle22.TabIndex = 177
        Me.Ign2Group3Angle22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle22.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle21
        '
        Me.Ign2Group3Angle21.DecimalPlaces = 1
        Me.Ign2Group3Angle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle21.Location = New System.Drawing.Point(926, 57)
        Me.Ign2Group3Angle21.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle21.Name = "Ign2Group3Angle21"
        Me.Ign2Group3Angle21.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle21.TabIndex = 176
        Me.Ign2Group3Angle21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle21.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle20
        '
        Me.Ign2Group3Angle20.DecimalPlaces = 1
        Me.Ign2Group3Angle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle20.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle20.Location = New System.Drawing.Point(880, 57)
        Me.Ign2Group3Angle20.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle20.Name = "Ign2Group3Angle20"
        Me.Ign2Group3Angle20.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle20.TabIndex = 175
        Me.Ign2Group3Angle20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle20.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle19
        '
        Me.Ign2Group3Angle19.DecimalPlaces = 1
        Me.Ign2Group3Angle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle19.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle19.Location = New System.Drawing.Point(834, 57)
        Me.Ign2Group3Angle19.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle19.Name = "Ign2Group3Angle19"
        Me.Ign2Group3Angle19.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle19.TabIndex = 174
        Me.Ign2Group3Angle19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle19.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label150.Location = New System.Drawing.Point(1160, 58)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(28, 13)
        Me.Label150.TabIndex = 105
        Me.Label150.Text = "deg"
        '
        'Ign2Group3Angle18
        '
        Me.Ign2Group3Angle18.DecimalPlaces = 1
        Me.Ign2Group3Angle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Ign2Group3Angle18.Location = New System.Drawing.Point(788, 57)
        Me.Ign2Group3Angle18.Maximum = New Decimal(New Integer() {85, 0, 0, 0})
        Me.Ign2Group3Angle18.Name = "Ign2Group3Angle18"
        Me.Ign2Group3Angle18.Size = New System.Drawing.Size(44, 18)
        Me.Ign2Group3Angle18.TabIndex = 173
        Me.Ign2Group3Angle18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Ign2Group3Angle18.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'Ign2Group3Angle17
        '
        Me.Ign2Group3Angle17.DecimalPlaces = 1
        Me.Ign2Group3Angle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Ign2Group3Angle17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
    End Sub

End Class
