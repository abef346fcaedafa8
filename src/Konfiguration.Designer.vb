Partial Class Konfiguration
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Konfiguration))
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint1 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 50.0R)
        Dim DataPoint2 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 40.0R)
        Dim DataPoint3 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 0.0R)
        Dim DataPoint4 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(3.0R, 0.0R)
        Dim DataPoint5 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(4.0R, 0.0R)
        Dim DataPoint6 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(5.0R, 0.0R)
        Dim DataPoint7 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(6.0R, 0.0R)
        Dim DataPoint8 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(7.0R, 0.0R)
        Dim DataPoint9 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(8.0R, 0.0R)
        Dim DataPoint10 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(9.0R, 0.0R)
        Dim DataPoint11 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(10.0R, 0.0R)
        Dim DataPoint12 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(11.0R, 0.0R)
        Dim DataPoint13 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(12.0R, 0.0R)
        Dim DataPoint14 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(13.0R, 0.0R)
        Dim DataPoint15 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(14.0R, 0.0R)
        Dim DataPoint16 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(15.0R, 0.0R)
        Dim DataPoint17 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(16.0R, 0.0R)
        Dim DataPoint18 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(17.0R, 0.0R)
        Dim DataPoint19 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(18.0R, 0.0R)
        Dim DataPoint20 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(19.0R, 0.0R)
        Dim DataPoint21 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(20.0R, 0.0R)
        Dim DataPoint22 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(21.0R, 0.0R)
        Dim DataPoint23 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(22.0R, 0.0R)
        Dim DataPoint24 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(23.0R, 0.0R)
        Dim DataPoint25 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(24.0R, 0.0R)
        Dim DataPoint26 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(25.0R, 0.0R)
        Dim DataPoint27 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(26.0R, 0.0R)
        Dim DataPoint28 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(27.0R, 0.0R)
        Dim DataPoint29 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(28.0R, 0.0R)
        Dim DataPoint30 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(29.0R, 0.0R)
        Dim DataPoint31 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(30.0R, 0.0R)
        Dim DataPoint32 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(31.0R, 0.0R)
        Dim DataPoint33 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(32.0R, 0.0R)
        Dim DataPoint34 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(33.0R, 0.0R)
        Dim DataPoint35 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(34.0R, 0.0R)
        Dim DataPoint36 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(35.0R, 0.0R)
        Dim DataPoint37 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(36.0R, 0.0R)
        Dim DataPoint38 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(37.0R, 0.0R)
        Dim DataPoint39 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(38.0R, 0.0R)
        Dim DataPoint40 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(39.0R, 0.0R)
        Dim DataPoint41 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(40.0R, 0.0R)
        Dim DataPoint42 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(41.0R, 0.0R)
        Dim DataPoint43 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(42.0R, 0.0R)
        Dim DataPoint44 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(43.0R, 0.0R)
        Dim DataPoint45 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(44.0R, 0.0R)
        Dim DataPoint46 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(45.0R, 0.0R)
        Dim DataPoint47 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(46.0R, 0.0R)
        Dim DataPoint48 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(47.0R, 0.0R)
        Dim DataPoint49 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(48.0R, 0.0R)
        Dim DataPoint50 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(49.0R, 0.0R)
        Dim DataPoint51 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(50.0R, 0.0R)
        Dim DataPoint52 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(51.0R, 0.0R)
        Dim DataPoint53 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(52.0R, 0.0R)
        Dim DataPoint54 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(53.0R, 0.0R)
        Dim DataPoint55 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(54.0R, 0.0R)
        Dim DataPoint56 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(55.0R, 0.0R)
        Dim DataPoint57 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(56.0R, 0.0R)
        Dim DataPoint58 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(57.0R, 0.0R)
        Dim DataPoint59 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(58.0R, 0.0R)
        Dim DataPoint60 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(59.0R, 0.0R)
        Dim DataPoint61 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(60.0R, 0.0R)
        Dim DataPoint62 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(61.0R, 0.0R)
        Dim DataPoint63 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(62.0R, 0.0R)
        Dim DataPoint64 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(63.0R, 0.0R)
        Dim DataPoint65 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(64.0R, 0.0R)
        Dim DataPoint66 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(65.0R, 0.0R)
        Dim DataPoint67 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(66.0R, 0.0R)
        Dim DataPoint68 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(67.0R, 0.0R)
        Dim DataPoint69 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(68.0R, 0.0R)
        Dim DataPoint70 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(69.0R, 0.0R)
        Dim DataPoint71 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(70.0R, 0.0R)
        Dim DataPoint72 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(71.0R, 0.0R)
        Dim DataPoint73 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(72.0R, 0.0R)
        Dim DataPoint74 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(73.0R, 0.0R)
        Dim DataPoint75 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(74.0R, 0.0R)
        Dim DataPoint76 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(75.0R, 0.0R)
        Dim DataPoint77 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(76.0R, 0.0R)
        Dim DataPoint78 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(77.0R, 0.0R)
        Dim DataPoint79 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(78.0R, 0.0R)
        Dim DataPoint80 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(79.0R, 0.0R)
        Dim DataPoint81 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(80.0R, 0.0R)
        Dim DataPoint82 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(81.0R, 0.0R)
        Dim DataPoint83 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(82.0R, 0.0R)
        Dim DataPoint84 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(83.0R, 0.0R)
        Dim DataPoint85 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(84.0R, 0.0R)
        Dim DataPoint86 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(85.0R, 0.0R)
        Dim DataPoint87 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(86.0R, 0.0R)
        Dim DataPoint88 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(87.0R, 0.0R)
        Dim DataPoint89 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(88.0R, 0.0R)
        Dim DataPoint90 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(89.0R, 0.0R)
        Dim DataPoint91 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(90.0R, 0.0R)
        Dim DataPoint92 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(91.0R, 0.0R)
        Dim DataPoint93 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(92.0R, 0.0R)
        Dim DataPoint94 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(93.0R, 0.0R)
        Dim DataPoint95 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(94.0R, 0.0R)
        Dim DataPoint96 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(95.0R, 0.0R)
        Dim DataPoint97 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(96.0R, 0.0R)
        Dim DataPoint98 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(97.0R, 0.0R)
        Dim DataPoint99 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(98.0R, 0.0R)
        Dim DataPoint100 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(99.0R, 0.0R)
        Dim DataPoint101 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(100.0R, 0.0R)
        Dim DataPoint102 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(101.0R, 0.0R)
        Dim DataPoint103 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(102.0R, 0.0R)
        Dim DataPoint104 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(103.0R, 0.0R)
        Dim DataPoint105 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(104.0R, 0.0R)
        Dim DataPoint106 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(105.0R, 0.0R)
        Dim DataPoint107 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(106.0R, 0.0R)
        Dim DataPoint108 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(107.0R, 0.0R)
        Dim DataPoint109 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(108.0R, 0.0R)
        Dim DataPoint110 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(109.0R, 0.0R)
        Dim DataPoint111 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(110.0R, 0.0R)
        Dim DataPoint112 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(111.0R, 0.0R)
        Dim DataPoint113 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(112.0R, 0.0R)
        Dim DataPoint114 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(113.0R, 0.0R)
        Dim DataPoint115 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(114.0R, 0.0R)
        Dim DataPoint116 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(115.0R, 0.0R)
        Dim DataPoint117 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(116.0R, 0.0R)
        Dim DataPoint118 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(117.0R, 0.0R)
        Dim DataPoint119 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(118.0R, 0.0R)
        Dim DataPoint120 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(119.0R, 0.0R)
        Dim DataPoint121 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(120.0R, 0.0R)
        Dim DataPoint122 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(121.0R, 0.0R)
        Dim DataPoint123 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(122.0R, 0.0R)
        Dim DataPoint124 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(123.0R, 0.0R)
        Dim DataPoint125 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(124.0R, 0.0R)
        Dim DataPoint126 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(125.0R, 0.0R)
        Dim DataPoint127 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(126.0R, 0.0R)
        Dim DataPoint128 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(127.0R, 0.0R)
        Dim DataPoint129 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(128.0R, 0.0R)
        Dim DataPoint130 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(129.0R, 0.0R)
        Dim DataPoint131 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(130.0R, 0.0R)
        Dim DataPoint132 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(131.0R, 0.0R)
        Dim DataPoint133 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(132.0R, 0.0R)
        Dim DataPoint134 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(133.0R, 0.0R)
        Dim DataPoint135 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(134.0R, 0.0R)
        Dim DataPoint136 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(135.0R, 0.0R)
        Dim DataPoint137 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(136.0R, 0.0R)
        Dim DataPoint138 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(137.0R, 0.0R)
        Dim DataPoint139 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(138.0R, 0.0R)
        Dim DataPoint140 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(139.0R, 0.0R)
        Dim DataPoint141 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(140.0R, 0.0R)
        Dim DataPoint142 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(141.0R, 0.0R)
        Dim DataPoint143 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(142.0R, 0.0R)
        Dim DataPoint144 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(143.0R, 0.0R)
        Dim DataPoint145 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(144.0R, 0.0R)
        Dim DataPoint146 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(145.0R, 0.0R)
        Dim DataPoint147 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(146.0R, 0.0R)
        Dim DataPoint148 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(147.0R, 0.0R)
        Dim DataPoint149 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(148.0R, 0.0R)
        Dim DataPoint150 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(149.0R, 0.0R)
        Dim DataPoint151 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(150.0R, 0.0R)
        Dim DataPoint152 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(151.0R, 0.0R)
        Dim DataPoint153 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(152.0R, 0.0R)
        Dim DataPoint154 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(153.0R, 0.0R)
        Dim DataPoint155 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(154.0R, 0.0R)
        Dim DataPoint156 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(155.0R, 0.0R)
        Dim DataPoint157 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(156.0R, 0.0R)
        Dim DataPoint158 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(157.0R, 0.0R)
        Dim DataPoint159 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(158.0R, 0.0R)
        Dim DataPoint160 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(159.0R, 0.0R)
        Dim DataPoint161 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(160.0R, 0.0R)
        Dim DataPoint162 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(161.0R, 0.0R)
        Dim DataPoint163 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(162.0R, 0.0R)
        Dim DataPoint164 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(163.0R, 0.0R)
        Dim DataPoint165 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(164.0R, 0.0R)
        Dim DataPoint166 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint167 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint168 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint169 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint170 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint171 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint172 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint173 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint174 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint175 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint176 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint177 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint178 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint179 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint180 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint181 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint182 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint183 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint184 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint185 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint186 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint187 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint188 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint189 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint190 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint191 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint192 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint193 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint194 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint195 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint196 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint197 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint198 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint199 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint200 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint201 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim DataPoint202 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint203 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(1.0R, 0.0R)
        Dim DataPoint204 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(2.0R, 0.0R)
        Dim DataPoint205 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint206 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint207 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint208 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint209 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint210 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint211 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint212 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint213 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint214 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint215 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint216 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint217 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint218 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint219 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint220 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint221 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint222 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint223 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint224 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint225 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint226 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint227 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint228 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint229 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint230 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint231 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint232 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint233 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint234 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint235 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint236 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint237 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint238 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint239 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint240 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint241 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint242 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint243 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint244 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint245 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint246 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint247 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint248 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint249 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint250 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint251 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint252 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint253 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint254 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint255 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint256 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint257 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint258 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint259 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint260 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint261 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint262 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint263 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint264 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint265 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint266 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint267 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint268 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint269 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint270 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint271 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint272 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint273 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint274 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint275 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint276 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint277 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint278 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint279 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint280 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint281 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint282 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint283 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint284 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint285 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint286 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint287 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint288 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint289 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint290 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint291 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint292 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint293 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint294 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint295 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint296 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint297 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint298 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint299 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint300 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint301 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint302 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint303 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint304 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint305 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint306 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint307 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint308 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint309 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint310 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint311 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint312 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint313 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint314 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint315 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint316 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint317 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint318 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint319 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint320 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint321 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint322 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint323 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint324 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint325 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint326 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint327 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint328 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint329 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint330 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint331 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint332 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint333 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint334 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint335 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint336 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint337 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint338 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint339 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint340 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint341 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint342 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint343 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint344 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint345 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint346 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint347 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint348 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint349 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint350 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint351 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint352 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint353 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint354 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint355 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint356 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint357 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint358 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint359 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint360 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint361 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint362 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint363 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint364 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint365 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint366 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint367 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint368 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint369 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint370 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint371 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint372 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint373 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint374 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint375 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint376 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint377 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint378 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint379 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint380 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint381 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint382 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint383 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint384 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint385 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint386 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint387 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint388 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint389 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint390 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint391 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint392 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint393 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint394 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint395 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint396 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint397 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint398 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint399 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint400 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint401 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Dim DataPoint402 As System.Windows.Forms.DataVisualization.Charting.DataPoint = New System.Windows.Forms.DataVisualization.Charting.DataPoint(0.0R, 0.0R)
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPageSensor = New System.Windows.Forms.TabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Sensor16 = New System.Windows.Forms.Button()
        Me.Button_Sensor15 = New System.Windows.Forms.Button()
        Me.Button_Sensor14 = New System.Windows.Forms.Button()
        Me.Button_Sensor13 = New System.Windows.Forms.Button()
        Me.Button_Sensor12 = New System.Windows.Forms.Button()
        Me.Button_Sensor11 = New System.Windows.Forms.Button()
        Me.Button_Sensor10 = New System.Windows.Forms.Button()
        Me.Button_Sensor9 = New System.Windows.Forms.Button()
        Me.Button_Sensor8 = New System.Windows.Forms.Button()
        Me.Button_Sensor7 = New System.Windows.Forms.Button()
        Me.Button_Sensor6 = New System.Windows.Forms.Button()
        Me.Button_Sensor5 = New System.Windows.Forms.Button()
        Me.Button_Sensor4 = New System.Windows.Forms.Button()
        Me.Button_Sensor3 = New System.Windows.Forms.Button()
        Me.Button_Sensor2 = New System.Windows.Forms.Button()
        Me.Button_Sensor1 = New System.Windows.Forms.Button()
        Me.ButtonÜbertragen = New System.Windows.Forms.Button()
        Me.NumericUpDownSchwellwert = New System.Windows.Forms.NumericUpDown()
        Me.Chart = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.CheckBoxAktiv = New System.Windows.Forms.CheckBox()
        Me.TabPageBelegung = New System.Windows.Forms.TabPage()
        Me.RadioButtonPS2 = New System.Windows.Forms.RadioButton()
        Me.RadioButtonUSB = New System.Windows.Forms.RadioButton()
        Me.RadioButtonNone = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.SensorY8 = New System.Windows.Forms.TextBox()
        Me.SensorY7 = New System.Windows.Forms.TextBox()
        Me.SensorY6 = New System.Windows.Forms.TextBox()
        Me.SensorY5 = New System.Windows.Forms.TextBox()
        Me.SensorY4 = New System.Windows.Forms.TextBox()
        Me.SensorY3 = New System.Windows.Forms.TextBox()
        Me.SensorY2 = New System.Windows.Forms.TextBox()
        Me.SensorY1 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.SensorX16 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SensorX15 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SensorX14 = New System.Windows.Forms.TextBox()
        Me.SensorX13 = New System.Windows.Forms.TextBox()
        Me.SensorX12 = New System.Windows.Forms.TextBox()
        Me.SensorX11 = New System.Windows.Forms.TextBox()
        Me.SensorX10 = New System.Windows.Forms.TextBox()
        Me.SensorX9 = New System.Windows.Forms.TextBox()
        Me.SensorX8 = New System.Windows.Forms.TextBox()
        Me.SensorX7 = New System.Windows.Forms.TextBox()
        Me.SensorX6 = New System.Windows.Forms.TextBox()
        Me.SensorX5 = New System.Windows.Forms.TextBox()
        Me.SensorX4 = New System.Windows.Forms.TextBox()
        Me.SensorX3 = New System.Windows.Forms.TextBox()
        Me.SensorX2 = New System.Windows.Forms.TextBox()
        Me.SensorX1 = New System.Windows.Forms.TextBox()
        Me.RadioButtonMatrix = New System.Windows.Forms.RadioButton()
        Me.RadioButtonSingle = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDownY = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownX = New System.Windows.Forms.NumericUpDown()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Sensor0 = New System.Windows.Forms.TextBox()
        Me.Sensor15 = New System.Windows.Forms.TextBox()
        Me.Sensor14 = New System.Windows.Forms.TextBox()
        Me.Sensor13 = New System.Windows.Forms.TextBox()
        Me.Sensor12 = New System.Windows.Forms.TextBox()
        Me.Sensor11 = New System.Windows.Forms.TextBox()
        Me.Sensor10 = New System.Windows.Forms.TextBox()
        Me.Sensor9 = New System.Windows.Forms.TextBox()
        Me.Sensor8 = New System.Windows.Forms.TextBox()
        Me.Sensor7 = New System.Windows.Forms.TextBox()
        Me.Sensor6 = New System.Windows.Forms.TextBox()
        Me.Sensor5 = New System.Windows.Forms.TextBox()
        Me.Sensor4 = New System.Windows.Forms.TextBox()
        Me.Sensor3 = New System.Windows.Forms.TextBox()
        Me.Sensor2 = New System.Windows.Forms.TextBox()
        Me.Sensor1 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.ButtonKonfigÜbertragen = New System.Windows.Forms.Button()
        Me.ButtonKonfigAuslesen = New System.Windows.Forms.Button()
        Me.SerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchließenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Info = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.StatusStrip.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPageSensor.SuspendLayout()
        CType(Me.NumericUpDownSchwellwert, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBelegung.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 440)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(755, 22)
        Me.StatusStrip.TabIndex = 0
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(102, 17)
        Me.ToolStripStatusLabel1.Text = "Port nicht geöffnet"
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPageSensor)
        Me.TabControl.Controls.Add(Me.TabPageBelegung)
        Me.TabControl.Location = New System.Drawing.Point(0, 22)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(755, 415)
        Me.TabControl.TabIndex = 1
        '
        'TabPageSensor
        '
        Me.TabPageSensor.Controls.Add(Me.Label4)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor16)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor15)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor14)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor13)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor12)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor11)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor10)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor9)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor8)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor7)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor6)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor5)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor4)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor3)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor2)
        Me.TabPageSensor.Controls.Add(Me.Button_Sensor1)
        Me.TabPageSensor.Controls.Add(Me.ButtonÜbertragen)
        Me.TabPageSensor.Controls.Add(Me.NumericUpDownSchwellwert)
        Me.TabPageSensor.Controls.Add(Me.Chart)
        Me.TabPageSensor.Controls.Add(Me.CheckBoxAktiv)
        Me.TabPageSensor.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSensor.Name = "TabPageSensor"
        Me.TabPageSensor.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSensor.Size = New System.Drawing.Size(747, 389)
        Me.TabPageSensor.TabIndex = 0
        Me.TabPageSensor.Text = "Sensoreinstellung"
        Me.TabPageSensor.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(565, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(119, 13)
        Me.Label4.TabIndex = 23
        Me.Label4.Text = "Schwellwert (max. 255):"
        '
        'Button_Sensor16
        '
        Me.Button_Sensor16.Location = New System.Drawing.Point(496, 42)
        Me.Button_Sensor16.Name = "Button_Sensor16"
        Me.Button_Sensor16.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor16.TabIndex = 22
        Me.Button_Sensor16.Text = "Sensor16"
        Me.Button_Sensor16.UseVisualStyleBackColor = True
        '
        'Button_Sensor15
        '
        Me.Button_Sensor15.Location = New System.Drawing.Point(427, 42)
        Me.Button_Sensor15.Name = "Button_Sensor15"
        Me.Button_Sensor15.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor15.TabIndex = 21
        Me.Button_Sensor15.Text = "Sensor15"
        Me.Button_Sensor15.UseVisualStyleBackColor = True
        '
        'Button_Sensor14
        '
        Me.Button_Sensor14.Location = New System.Drawing.Point(358, 42)
        Me.Button_Sensor14.Name = "Button_Sensor14"
        Me.Button_Sensor14.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor14.TabIndex = 20
        Me.Button_Sensor14.Text = "Sensor14"
        Me.Button_Sensor14.UseVisualStyleBackColor = True
        '
        'Button_Sensor13
        '
        Me.Button_Sensor13.Location = New System.Drawing.Point(289, 42)
        Me.Button_Sensor13.Name = "Button_Sensor13"
        Me.Button_Sensor13.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor13.TabIndex = 19
        Me.Button_Sensor13.Text = "Sensor13"
        Me.Button_Sensor13.UseVisualStyleBackColor = True
        '
        'Button_Sensor12
        '
        Me.Button_Sensor12.Location = New System.Drawing.Point(220, 42)
        Me.Button_Sensor12.Name = "Button_Sensor12"
        Me.Button_Sensor12.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor12.TabIndex = 18
        Me.Button_Sensor12.Text = "Sensor12"
        Me.Button_Sensor12.UseVisualStyleBackColor = True
        '
        'Button_Sensor11
        '
        Me.Button_Sensor11.Location = New System.Drawing.Point(151, 42)
        Me.Button_Sensor11.Name = "Button_Sensor11"
        Me.Button_Sensor11.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor11.TabIndex = 17
        Me.Button_Sensor11.Text = "Sensor11"
        Me.Button_Sensor11.UseVisualStyleBackColor = True
        '
        'Button_Sensor10
        '
        Me.Button_Sensor10.Location = New System.Drawing.Point(82, 42)
        Me.Button_Sensor10.Name = "Button_Sensor10"
        Me.Button_Sensor10.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor10.TabIndex = 16
        Me.Button_Sensor10.Text = "Sensor10"
        Me.Button_Sensor10.UseVisualStyleBackColor = True
        '
        'Button_Sensor9
        '
        Me.Button_Sensor9.Location = New System.Drawing.Point(13, 42)
        Me.Button_Sensor9.Name = "Button_Sensor9"
        Me.Button_Sensor9.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor9.TabIndex = 15
        Me.Button_Sensor9.Text = "Sensor9"
        Me.Button_Sensor9.UseVisualStyleBackColor = True
        '
        'Button_Sensor8
        '
        Me.Button_Sensor8.Location = New System.Drawing.Point(496, 13)
        Me.Button_Sensor8.Name = "Button_Sensor8"
        Me.Button_Sensor8.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor8.TabIndex = 14
        Me.Button_Sensor8.Text = "Sensor8"
        Me.Button_Sensor8.UseVisualStyleBackColor = True
        '
        'Button_Sensor7
        '
        Me.Button_Sensor7.Location = New System.Drawing.Point(427, 13)
        Me.Button_Sensor7.Name = "Button_Sensor7"
        Me.Button_Sensor7.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor7.TabIndex = 13
        Me.Button_Sensor7.Text = "Sensor7"
        Me.Button_Sensor7.UseVisualStyleBackColor = True
        '
        'Button_Sensor6
        '
        Me.Button_Sensor6.Location = New System.Drawing.Point(358, 13)
        Me.Button_Sensor6.Name = "Button_Sensor6"
        Me.Button_Sensor6.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor6.TabIndex = 12
        Me.Button_Sensor6.Text = "Sensor6"
        Me.Button_Sensor6.UseVisualStyleBackColor = True
        '
        'Button_Sensor5
        '
        Me.Button_Sensor5.Location = New System.Drawing.Point(289, 13)
        Me.Button_Sensor5.Name = "Button_Sensor5"
        Me.Button_Sensor5.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor5.TabIndex = 11
        Me.Button_Sensor5.Text = "Sensor5"
        Me.Button_Sensor5.UseVisualStyleBackColor = True
        '
        'Button_Sensor4
        '
        Me.Button_Sensor4.Location = New System.Drawing.Point(220, 13)
        Me.Button_Sensor4.Name = "Button_Sensor4"
        Me.Button_Sensor4.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor4.TabIndex = 10
        Me.Button_Sensor4.Text = "Sensor4"
        Me.Button_Sensor4.UseVisualStyleBackColor = True
        '
        'Button_Sensor3
        '
        Me.Button_Sensor3.Location = New System.Drawing.Point(151, 13)
        Me.Button_Sensor3.Name = "Button_Sensor3"
        Me.Button_Sensor3.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor3.TabIndex = 9
        Me.Button_Sensor3.Text = "Sensor3"
        Me.Button_Sensor3.UseVisualStyleBackColor = True
        '
        'Button_Sensor2
        '
        Me.Button_Sensor2.Location = New System.Drawing.Point(82, 13)
        Me.Button_Sensor2.Name = "Button_Sensor2"
        Me.Button_Sensor2.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor2.TabIndex = 8
        Me.Button_Sensor2.Text = "Sensor2"
        Me.Button_Sensor2.UseVisualStyleBackColor = True
        '
        'Button_Sensor1
        '
        Me.Button_Sensor1.Location = New System.Drawing.Point(13, 13)
        Me.Button_Sensor1.Name = "Button_Sensor1"
        Me.Button_Sensor1.Size = New System.Drawing.Size(63, 23)
        Me.Button_Sensor1.TabIndex = 7
        Me.Button_Sensor1.Text = "Sensor1"
        Me.Button_Sensor1.UseVisualStyleBackColor = True
        '
        'ButtonÜbertragen
        '
        Me.ButtonÜbertragen.Enabled = False
        Me.ButtonÜbertragen.Location = New System.Drawing.Point(664, 42)
        Me.ButtonÜbertragen.Name = "ButtonÜbertragen"
        Me.ButtonÜbertragen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonÜbertragen.TabIndex = 6
        Me.ButtonÜbertragen.Text = "Übertragen"
        Me.ButtonÜbertragen.UseVisualStyleBackColor = True
        '
        'NumericUpDownSchwellwert
        '
        Me.NumericUpDownSchwellwert.Enabled = False
        Me.NumericUpDownSchwellwert.Location = New System.Drawing.Point(689, 16)
        Me.NumericUpDownSchwellwert.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownSchwellwert.Name = "NumericUpDownSchwellwert"
        Me.NumericUpDownSchwellwert.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDownSchwellwert.TabIndex = 3
        '
        'Chart
        '
        ChartArea1.AxisX.Maximum = 200.0R
        ChartArea1.AxisX.Minimum = 0.0R
        ChartArea1.AxisY.Minimum = 0.0R
        ChartArea1.Name = "ChartArea"
        Me.Chart.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legende"
        Me.Chart.Legends.Add(Legend1)
        Me.Chart.Location = New System.Drawing.Point(29, 71)
        Me.Chart.Name = "Chart"
        Series1.BorderColor = System.Drawing.Color.Black
        Series1.ChartArea = "ChartArea"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Color = System.Drawing.Color.Black
        Series1.Legend = "Legende"
        Series1.Name = "Signal"
        Series1.Points.Add(DataPoint1)
        Series1.Points.Add(DataPoint2)
        Series1.Points.Add(DataPoint3)
        Series1.Points.Add(DataPoint4)
        Series1.Points.Add(DataPoint5)
        Series1.Points.Add(DataPoint6)
        Series1.Points.Add(DataPoint7)
        Series1.Points.Add(DataPoint8)
        Series1.Points.Add(DataPoint9)
        Series1.Points.Add(DataPoint10)
        Series1.Points.Add(DataPoint11)
        Series1.Points.Add(DataPoint12)
        Series1.Points.Add(DataPoint13)
        Series1.Points.Add(DataPoint14)
        Series1.Points.Add(DataPoint15)
        Series1.Points.Add(DataPoint16)
        Series1.Points.Add(DataPoint17)
        Series1.Points.Add(DataPoint18)
        Series1.Points.Add(DataPoint19)
        Series1.Points.Add(DataPoint20)
        Series1.Points.Add(DataPoint21)
        Series1.Points.Add(DataPoint22)
        Series1.Points.Add(DataPoint23)
        Series1.Points.Add(DataPoint24)
        Series1.Points.Add(DataPoint25)
        Series1.Points.Add(DataPoint26)
        Series1.Points.Add(DataPoint27)
        Series1.Points.Add(DataPoint28)
        Series1.Points.Add(DataPoint29)
        Series1.Points.Add(DataPoint30)
        Series1.Points.Add(DataPoint31)
        Series1.Points.Add(DataPoint32)
        Series1.Points.Add(DataPoint33)
        Series1.Points.Add(DataPoint34)
        Series1.Points.Add(DataPoint35)
        Series1.Points.Add(DataPoint36)
        Series1.Points.Add(DataPoint37)
        Series1.Points.Add(DataPoint38)
        Series1.Points.Add(DataPoint39)
        Series1.Points.Add(DataPoint40)
        Series1.Points.Add(DataPoint41)
        Series1.Points.Add(DataPoint42)
        Series1.Points.Add(DataPoint43)
        Series1.Points.Add(DataPoint44)
        Series1.Points.Add(DataPoint45)
        Series1.Points.Add(DataPoint46)
        Series1.Points.Add(DataPoint47)
        Series1.Points.Add(DataPoint48)
        Series1.Points.Add(DataPoint49)
        Series1.Points.Add(DataPoint50)
        Series1.Points.Add(DataPoint51)
        Series1.Points.Add(DataPoint52)
        Series1.Points.Add(DataPoint53)
        Series1.Points.Add(DataPoint54)
        Series1.Points.Add(DataPoint55)
        Series1.Points.Add(DataPoint56)
        Series1.Points.Add(DataPoint57)
        Series1.Points.Add(DataPoint58)
        Series1.Points.Add(DataPoint59)
        Series1.Points.Add(DataPoint60)
        Series1.Points.Add(DataPoint61)
        Series1.Points.Add(DataPoint62)
        Series1.Points.Add(DataPoint63)
        Series1.Points.Add(DataPoint64)
        Series1.Points.Add(DataPoint65)
        Series1.Points.Add(DataPoint66)
        Series1.Points.Add(DataPoint67)
        Series1.Points.Add(DataPoint68)
        Series1.Points.Add(DataPoint69)
        Series1.Points.Add(DataPoint70)
        Series1.Points.Add(DataPoint71)
        Series1.Points.Add(DataPoint72)
        Series1.Points.Add(DataPoint73)
        Series1.Points.Add(DataPoint74)
        Series1.Points.Add(DataPoint75)
        Series1.Points.Add(DataPoint76)
        Series1.Points.Add(DataPoint77)
        Series1.Points.Add(DataPoint78)
        Series1.Points.Add(DataPoint79)
        Series1.Points.Add(DataPoint80)
        Series1.Points.Add(DataPoint81)
        Series1.Points.Add(DataPoint82)
        Series1.Points.Add(DataPoint83)
        Series1.Points.Add(DataPoint84)
        Series1.Points.Add(DataPoint85)
        Series1.Points.Add(DataPoint86)
        Series1.Points.Add(DataPoint87)
        Series1.Points.Add(DataPoint88)
        Series1.Points.Add(DataPoint89)
        Series1.Points.Add(DataPoint90)
        Series1.Points.Add(DataPoint91)
        Series1.Points.Add(DataPoint92)
        Series1.Points.Add(DataPoint93)
        Series1.Points.Add(DataPoint94)
        Series1.Points.Add(DataPoint95)
        Series1.Points.Add(DataPoint96)
        Series1.Points.Add(DataPoint97)
        Series1.Points.Add(DataPoint98)
        Series1.Points.Add(DataPoint99)
        Series1.Points.Add(DataPoint100)
        Series1.Points.Add(DataPoint101)
        Series1.Points.Add(DataPoint102)
        Series1.Points.Add(DataPoint103)
        Series1.Points.Add(DataPoint104)
        Series1.Points.Add(DataPoint105)
        Series1.Points.Add(DataPoint106)
        Series1.Points.Add(DataPoint107)
        Series1.Points.Add(DataPoint108)
        Series1.Points.Add(DataPoint109)
        Series1.Points.Add(DataPoint110)
        Series1.Points.Add(DataPoint111)
        Series1.Points.Add(DataPoint112)
        Series1.Points.Add(DataPoint113)
        Series1.Points.Add(DataPoint114)
        Series1.Points.Add(DataPoint115)
        Series1.Points.Add(DataPoint116)
        Series1.Points.Add(DataPoint117)
        Series1.Points.Add(DataPoint118)
        Series1.Points.Add(DataPoint119)
        Series1.Points.Add(DataPoint120)
        Series1.Points.Add(DataPoint121)
        Series1.Points.Add(DataPoint122)
        Series1.Points.Add(DataPoint123)
        Series1.Points.Add(DataPoint124)
        Series1.Points.Add(DataPoint125)
        Series1.Points.Add(DataPoint126)
        Series1.Points.Add(DataPoint127)
        Series1.Points.Add(DataPoint128)
        Series1.Points.Add(DataPoint129)
        Series1.Points.Add(DataPoint130)
        Series1.Points.Add(DataPoint131)
        Series1.Points.Add(DataPoint132)
        Series1.Points.Add(DataPoint133)
        Series1.Points.Add(DataPoint134)
        Series1.Points.Add(DataPoint135)
        Series1.Points.Add(DataPoint136)
        Series1.Points.Add(DataPoint137)
        Series1.Points.Add(DataPoint138)
        Series1.Points.Add(DataPoint139)
        Series1.Points.Add(DataPoint140)
        Series1.Points.Add(DataPoint141)
        Series1.Points.Add(DataPoint142)
        Series1.Points.Add(DataPoint143)
        Series1.Points.Add(DataPoint144)
        Series1.Points.Add(DataPoint145)
        Series1.Points.Add(DataPoint146)
        Series1.Points.Add(DataPoint147)
        Series1.Points.Add(DataPoint148)
        Series1.Points.Add(DataPoint149)
        Series1.Points.Add(DataPoint150)
        Series1.Points.Add(DataPoint151)
        Series1.Points.Add(DataPoint152)
        Series1.Points.Add(DataPoint153)
        Series1.Points.Add(DataPoint154)
        Series1.Points.Add(DataPoint155)
        Series1.Points.Add(DataPoint156)
        Series1.Points.Add(DataPoint157)
        Series1.Points.Add(DataPoint158)
        Series1.Points.Add(DataPoint159)
        Series1.Points.Add(DataPoint160)
        Series1.Points.Add(DataPoint161)
        Series1.Points.Add(DataPoint162)
        Series1.Points.Add(DataPoint163)
        Series1.Points.Add(DataPoint164)
        Series1.Points.Add(DataPoint165)
        Series1.Points.Add(DataPoint166)
        Series1.Points.Add(DataPoint167)
        Series1.Points.Add(DataPoint168)
        Series1.Points.Add(DataPoint169)
        Series1.Points.Add(DataPoint170)
        Series1.Points.Add(DataPoint171)
        Series1.Points.Add(DataPoint172)
        Series1.Points.Add(DataPoint173)
        Series1.Points.Add(DataPoint174)
        Series1.Points.Add(DataPoint175)
        Series1.Points.Add(DataPoint176)
        Series1.Points.Add(DataPoint177)
        Series1.Points.Add(DataPoint178)
        Series1.Points.Add(DataPoint179)
        Series1.Points.Add(DataPoint180)
        Series1.Points.Add(DataPoint181)
        Series1.Points.Add(DataPoint182)
        Series1.Points.Add(DataPoint183)
        Series1.Points.Add(DataPoint184)
        Series1.Points.Add(DataPoint185)
        Series1.Points.Add(DataPoint186)
        Series1.Points.Add(DataPoint187)
        Series1.Points.Add(DataPoint188)
        Series1.Points.Add(DataPoint189)
        Series1.Points.Add(DataPoint190)
        Series1.Points.Add(DataPoint191)
        Series1.Points.Add(DataPoint192)
        Series1.Points.Add(DataPoint193)
        Series1.Points.Add(DataPoint194)
        Series1.Points.Add(DataPoint195)
        Series1.Points.Add(DataPoint196)
        Series1.Points.Add(DataPoint197)
        Series1.Points.Add(DataPoint198)
        Series1.Points.Add(DataPoint199)
        Series1.Points.Add(DataPoint200)
        Series1.Points.Add(DataPoint201)
        Series2.BorderColor = System.Drawing.Color.Blue
        Series2.ChartArea = "ChartArea"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legende"
        Series2.Name = "Schwellwert"
        DataPoint202.Color = System.Drawing.Color.Black
        Series2.Points.Add(DataPoint202)
        Series2.Points.Add(DataPoint203)
        Series2.Points.Add(DataPoint204)
        Series2.Points.Add(DataPoint205)
        Series2.Points.Add(DataPoint206)
        Series2.Points.Add(DataPoint207)
        Series2.Points.Add(DataPoint208)
        Series2.Points.Add(DataPoint209)
        Series2.Points.Add(DataPoint210)
        Series2.Points.Add(DataPoint211)
        Series2.Points.Add(DataPoint212)
        Series2.Points.Add(DataPoint213)
        Series2.Points.Add(DataPoint214)
        Series2.Points.Add(DataPoint215)
        Series2.Points.Add(DataPoint216)
        Series2.Points.Add(DataPoint217)
        Series2.Points.Add(DataPoint218)
        Series2.Points.Add(DataPoint219)
        Series2.Points.Add(DataPoint220)
        Series2.Points.Add(DataPoint221)
        Series2.Points.Add(DataPoint222)
        Series2.Points.Add(DataPoint223)
        Series2.Points.Add(DataPoint224)
        Series2.Points.Add(DataPoint225)
        Series2.Points.Add(DataPoint226)
        Series2.Points.Add(DataPoint227)
        Series2.Points.Add(DataPoint228)
        Series2.Points.Add(DataPoint229)
        Series2.Points.Add(DataPoint230)
        Series2.Points.Add(DataPoint231)
        Series2.Points.Add(DataPoint232)
        Series2.Points.Add(DataPoint233)
        Series2.Points.Add(DataPoint234)
        Series2.Points.Add(DataPoint235)
        Series2.Points.Add(DataPoint236)
        Series2.Points.Add(DataPoint237)
        Series2.Points.Add(DataPoint238)
        Series2.Points.Add(DataPoint239)
        Series2.Points.Add(DataPoint240)
        Series2.Points.Add(DataPoint241)
        Series2.Points.Add(DataPoint242)
        Series2.Points.Add(DataPoint243)
        Series2.Points.Add(DataPoint244)
        Series2.Points.Add(DataPoint245)
        Series2.Points.Add(DataPoint246)
        Series2.Points.Add(DataPoint247)
        Series2.Points.Add(DataPoint248)
        Series2.Points.Add(DataPoint249)
        Series2.Points.Add(DataPoint250)
        Series2.Points.Add(DataPoint251)
        Series2.Points.Add(DataPoint252)
        Series2.Points.Add(DataPoint253)
        Series2.Points.Add(DataPoint254)
        Series2.Points.Add(DataPoint255)
        Series2.Points.Add(DataPoint256)
        Series2.Points.Add(DataPoint257)
        Series2.Points.Add(DataPoint258)
        Series2.Points.Add(DataPoint259)
        Series2.Points.Add(DataPoint260)
        Series2.Points.Add(DataPoint261)
        Series2.Points.Add(DataPoint262)
        Series2.Points.Add(DataPoint263)
        Series2.Points.Add(DataPoint264)
        Series2.Points.Add(DataPoint265)
        Series2.Points.Add(DataPoint266)
        Series2.Points.Add(DataPoint267)
        Series2.Points.Add(DataPoint268)
        Series2.Points.Add(DataPoint269)
        Series2.Points.Add(DataPoint270)
        Series2.Points.Add(DataPoint271)
        Series2.Points.Add(DataPoint272)
        Series2.Points.Add(DataPoint273)
        Series2.Points.Add(DataPoint274)
        Series2.Points.Add(DataPoint275)
        Series2.Points.Add(DataPoint276)
        Series2.Points.Add(DataPoint277)
        Series2.Points.Add(DataPoint278)
        Series2.Points.Add(DataPoint279)
        Series2.Points.Add(DataPoint280)
        Series2.Points.Add(DataPoint281)
        Series2.Points.Add(DataPoint282)
        Series2.Points.Add(DataPoint283)
        Series2.Points.Add(DataPoint284)
        Series2.Points.Add(DataPoint285)
        Series2.Points.Add(DataPoint286)
        Series2.Points.Add(DataPoint287)
        Series2.Points.Add(DataPoint288)
        Series2.Points.Add(DataPoint289)
        Series2.Points.Add(DataPoint290)
        Series2.Points.Add(DataPoint291)
        Series2.Points.Add(DataPoint292)
        Series2.Points.Add(DataPoint293)
        Series2.Points.Add(DataPoint294)
        Series2.Points.Add(DataPoint295)
        Series2.Points.Add(DataPoint296)
        Series2.Points.Add(DataPoint297)
        Series2.Points.Add(DataPoint298)
        Series2.Points.Add(DataPoint299)
        Series2.Points.Add(DataPoint300)
        Series2.Points.Add(DataPoint301)
        Series2.Points.Add(DataPoint302)
        Series2.Points.Add(DataPoint303)
        Series2.Points.Add(DataPoint304)
        Series2.Points.Add(DataPoint305)
        Series2.Points.Add(DataPoint306)
        Series2.Points.Add(DataPoint307)
        Series2.Points.Add(DataPoint308)
        Series2.Points.Add(DataPoint309)
        Series2.Points.Add(DataPoint310)
        Series2.Points.Add(DataPoint311)
        Series2.Points.Add(DataPoint312)
        Series2.Points.Add(DataPoint313)
        Series2.Points.Add(DataPoint314)
        Series2.Points.Add(DataPoint315)
        Series2.Points.Add(DataPoint316)
        Series2.Points.Add(DataPoint317)
        Series2.Points.Add(DataPoint318)
        Series2.Points.Add(DataPoint319)
        Series2.Points.Add(DataPoint320)
        Series2.Points.Add(DataPoint321)
        Series2.Points.Add(DataPoint322)
        Series2.Points.Add(DataPoint323)
        Series2.Points.Add(DataPoint324)
        Series2.Points.Add(DataPoint325)
        Series2.Points.Add(DataPoint326)
        Series2.Points.Add(DataPoint327)
        Series2.Points.Add(DataPoint328)
        Series2.Points.Add(DataPoint329)
        Series2.Points.Add(DataPoint330)
        Series2.Points.Add(DataPoint331)
        Series2.Points.Add(DataPoint332)
        Series2.Points.Add(DataPoint333)
        Series2.Points.Add(DataPoint334)
        Series2.Points.Add(DataPoint335)
        Series2.Points.Add(DataPoint336)
        Series2.Points.Add(DataPoint337)
        Series2.Points.Add(DataPoint338)
        Series2.Points.Add(DataPoint339)
        Series2.Points.Add(DataPoint340)
        Series2.Points.Add(DataPoint341)
        Series2.Points.Add(DataPoint342)
        Series2.Points.Add(DataPoint343)
        Series2.Points.Add(DataPoint344)
        Series2.Points.Add(DataPoint345)
        Series2.Points.Add(DataPoint346)
        Series2.Points.Add(DataPoint347)
        Series2.Points.Add(DataPoint348)
        Series2.Points.Add(DataPoint349)
        Series2.Points.Add(DataPoint350)
        Series2.Points.Add(DataPoint351)
        Series2.Points.Add(DataPoint352)
        Series2.Points.Add(DataPoint353)
        Series2.Points.Add(DataPoint354)
        Series2.Points.Add(DataPoint355)
        Series2.Points.Add(DataPoint356)
        Series2.Points.Add(DataPoint357)
        Series2.Points.Add(DataPoint358)
        Series2.Points.Add(DataPoint359)
        Series2.Points.Add(DataPoint360)
        Series2.Points.Add(DataPoint361)
        Series2.Points.Add(DataPoint362)
        Series2.Points.Add(DataPoint363)
        Series2.Points.Add(DataPoint364)
        Series2.Points.Add(DataPoint365)
        Series2.Points.Add(DataPoint366)
        Series2.Points.Add(DataPoint367)
        Series2.Points.Add(DataPoint368)
        Series2.Points.Add(DataPoint369)
        Series2.Points.Add(DataPoint370)
        Series2.Points.Add(DataPoint371)
        Series2.Points.Add(DataPoint372)
        Series2.Points.Add(DataPoint373)
        Series2.Points.Add(DataPoint374)
        Series2.Points.Add(DataPoint375)
        Series2.Points.Add(DataPoint376)
        Series2.Points.Add(DataPoint377)
        Series2.Points.Add(DataPoint378)
        Series2.Points.Add(DataPoint379)
        Series2.Points.Add(DataPoint380)
        Series2.Points.Add(DataPoint381)
        Series2.Points.Add(DataPoint382)
        Series2.Points.Add(DataPoint383)
        Series2.Points.Add(DataPoint384)
        Series2.Points.Add(DataPoint385)
        Series2.Points.Add(DataPoint386)
        Series2.Points.Add(DataPoint387)
        Series2.Points.Add(DataPoint388)
        Series2.Points.Add(DataPoint389)
        Series2.Points.Add(DataPoint390)
        Series2.Points.Add(DataPoint391)
        Series2.Points.Add(DataPoint392)
        Series2.Points.Add(DataPoint393)
        Series2.Points.Add(DataPoint394)
        Series2.Points.Add(DataPoint395)
        Series2.Points.Add(DataPoint396)
        Series2.Points.Add(DataPoint397)
        Series2.Points.Add(DataPoint398)
        Series2.Points.Add(DataPoint399)
        Series2.Points.Add(DataPoint400)
        Series2.Points.Add(DataPoint401)
        Series2.Points.Add(DataPoint402)
        Me.Chart.Series.Add(Series1)
        Me.Chart.Series.Add(Series2)
        Me.Chart.Size = New System.Drawing.Size(681, 300)
        Me.Chart.TabIndex = 2
        Me.Chart.Text = "Chart"
        '
        'CheckBoxAktiv
        '
        Me.CheckBoxAktiv.AutoSize = True
        Me.CheckBoxAktiv.Enabled = False
        Me.CheckBoxAktiv.Location = New System.Drawing.Point(608, 46)
        Me.CheckBoxAktiv.Name = "CheckBoxAktiv"
        Me.CheckBoxAktiv.Size = New System.Drawing.Size(50, 17)
        Me.CheckBoxAktiv.TabIndex = 0
        Me.CheckBoxAktiv.Text = "Aktiv"
        Me.CheckBoxAktiv.UseVisualStyleBackColor = True
        '
        'TabPageBelegung
        '
        Me.TabPageBelegung.Controls.Add(Me.RadioButtonPS2)
        Me.TabPageBelegung.Controls.Add(Me.RadioButtonUSB)
        Me.TabPageBelegung.Controls.Add(Me.RadioButtonNone)
        Me.TabPageBelegung.Controls.Add(Me.GroupBox1)
        Me.TabPageBelegung.Controls.Add(Me.Label3)
        Me.TabPageBelegung.Controls.Add(Me.Sensor0)
        Me.TabPageBelegung.Controls.Add(Me.Sensor15)
        Me.TabPageBelegung.Controls.Add(Me.Sensor14)
        Me.TabPageBelegung.Controls.Add(Me.Sensor13)
        Me.TabPageBelegung.Controls.Add(Me.Sensor12)
        Me.TabPageBelegung.Controls.Add(Me.Sensor11)
        Me.TabPageBelegung.Controls.Add(Me.Sensor10)
        Me.TabPageBelegung.Controls.Add(Me.Sensor9)
        Me.TabPageBelegung.Controls.Add(Me.Sensor8)
        Me.TabPageBelegung.Controls.Add(Me.Sensor7)
        Me.TabPageBelegung.Controls.Add(Me.Sensor6)
        Me.TabPageBelegung.Controls.Add(Me.Sensor5)
        Me.TabPageBelegung.Controls.Add(Me.Sensor4)
        Me.TabPageBelegung.Controls.Add(Me.Sensor3)
        Me.TabPageBelegung.Controls.Add(Me.Sensor2)
        Me.TabPageBelegung.Controls.Add(Me.Sensor1)
        Me.TabPageBelegung.Controls.Add(Me.TextBox23)
        Me.TabPageBelegung.Controls.Add(Me.TextBox22)
        Me.TabPageBelegung.Controls.Add(Me.ButtonKonfigÜbertragen)
        Me.TabPageBelegung.Controls.Add(Me.ButtonKonfigAuslesen)
        Me.TabPageBelegung.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBelegung.Name = "TabPageBelegung"
        Me.TabPageBelegung.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBelegung.Size = New System.Drawing.Size(747, 389)
        Me.TabPageBelegung.TabIndex = 1
        Me.TabPageBelegung.Text = "Tastenbelegung"
        Me.TabPageBelegung.UseVisualStyleBackColor = True
        '
        'RadioButtonPS2
        '
        Me.RadioButtonPS2.AutoSize = True
        Me.RadioButtonPS2.Enabled = False
        Me.RadioButtonPS2.Location = New System.Drawing.Point(353, 13)
        Me.RadioButtonPS2.Name = "RadioButtonPS2"
        Me.RadioButtonPS2.Size = New System.Drawing.Size(45, 17)
        Me.RadioButtonPS2.TabIndex = 54
        Me.RadioButtonPS2.Text = "PS2"
        Me.RadioButtonPS2.UseVisualStyleBackColor = True
        '
        'RadioButtonUSB
        '
        Me.RadioButtonUSB.AutoSize = True
        Me.RadioButtonUSB.Location = New System.Drawing.Point(404, 13)
        Me.RadioButtonUSB.Name = "RadioButtonUSB"
        Me.RadioButtonUSB.Size = New System.Drawing.Size(47, 17)
        Me.RadioButtonUSB.TabIndex = 53
        Me.RadioButtonUSB.Text = "USB"
        Me.RadioButtonUSB.UseVisualStyleBackColor = True
        '
        'RadioButtonNone
        '
        Me.RadioButtonNone.AutoSize = True
        Me.RadioButtonNone.Checked = True
        Me.RadioButtonNone.Location = New System.Drawing.Point(457, 13)
        Me.RadioButtonNone.Name = "RadioButtonNone"
        Me.RadioButtonNone.Size = New System.Drawing.Size(51, 17)
        Me.RadioButtonNone.TabIndex = 35
        Me.RadioButtonNone.TabStop = True
        Me.RadioButtonNone.Text = "None"
        Me.RadioButtonNone.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.SensorY8)
        Me.GroupBox1.Controls.Add(Me.SensorY7)
        Me.GroupBox1.Controls.Add(Me.SensorY6)
        Me.GroupBox1.Controls.Add(Me.SensorY5)
        Me.GroupBox1.Controls.Add(Me.SensorY4)
        Me.GroupBox1.Controls.Add(Me.SensorY3)
        Me.GroupBox1.Controls.Add(Me.SensorY2)
        Me.GroupBox1.Controls.Add(Me.SensorY1)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.SensorX16)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.SensorX15)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.SensorX14)
        Me.GroupBox1.Controls.Add(Me.SensorX13)
        Me.GroupBox1.Controls.Add(Me.SensorX12)
        Me.GroupBox1.Controls.Add(Me.SensorX11)
        Me.GroupBox1.Controls.Add(Me.SensorX10)
        Me.GroupBox1.Controls.Add(Me.SensorX9)
        Me.GroupBox1.Controls.Add(Me.SensorX8)
        Me.GroupBox1.Controls.Add(Me.SensorX7)
        Me.GroupBox1.Controls.Add(Me.SensorX6)
        Me.GroupBox1.Controls.Add(Me.SensorX5)
        Me.GroupBox1.Controls.Add(Me.SensorX4)
        Me.GroupBox1.Controls.Add(Me.SensorX3)
        Me.GroupBox1.Controls.Add(Me.SensorX2)
        Me.GroupBox1.Controls.Add(Me.SensorX1)
        Me.GroupBox1.Controls.Add(Me.RadioButtonMatrix)
        Me.GroupBox1.Controls.Add(Me.RadioButtonSingle)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownY)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownX)
        Me.GroupBox1.Controls.Add(Me.DataGridView)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 71)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(723, 307)
        Me.GroupBox1.TabIndex = 52
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tastenbelegung"
        '
        'SensorY8
        '
        Me.SensorY8.Location = New System.Drawing.Point(17, 267)
        Me.SensorY8.MaxLength = 2
        Me.SensorY8.Name = "SensorY8"
        Me.SensorY8.Size = New System.Drawing.Size(35, 20)
        Me.SensorY8.TabIndex = 34
        Me.SensorY8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY8.Visible = False
        '
        'SensorY7
        '
        Me.SensorY7.Location = New System.Drawing.Point(17, 245)
        Me.SensorY7.MaxLength = 2
        Me.SensorY7.Name = "SensorY7"
        Me.SensorY7.Size = New System.Drawing.Size(35, 20)
        Me.SensorY7.TabIndex = 33
        Me.SensorY7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY7.Visible = False
        '
        'SensorY6
        '
        Me.SensorY6.Location = New System.Drawing.Point(17, 223)
        Me.SensorY6.MaxLength = 2
        Me.SensorY6.Name = "SensorY6"
        Me.SensorY6.Size = New System.Drawing.Size(35, 20)
        Me.SensorY6.TabIndex = 30
        Me.SensorY6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY6.Visible = False
        '
        'SensorY5
        '
        Me.SensorY5.Location = New System.Drawing.Point(17, 201)
        Me.SensorY5.MaxLength = 2
        Me.SensorY5.Name = "SensorY5"
        Me.SensorY5.Size = New System.Drawing.Size(35, 20)
        Me.SensorY5.TabIndex = 29
        Me.SensorY5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY5.Visible = False
        '
        'SensorY4
        '
        Me.SensorY4.Location = New System.Drawing.Point(17, 179)
        Me.SensorY4.MaxLength = 2
        Me.SensorY4.Name = "SensorY4"
        Me.SensorY4.Size = New System.Drawing.Size(35, 20)
        Me.SensorY4.TabIndex = 28
        Me.SensorY4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY4.Visible = False
        '
        'SensorY3
        '
        Me.SensorY3.Location = New System.Drawing.Point(17, 157)
        Me.SensorY3.MaxLength = 2
        Me.SensorY3.Name = "SensorY3"
        Me.SensorY3.Size = New System.Drawing.Size(35, 20)
        Me.SensorY3.TabIndex = 27
        Me.SensorY3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY3.Visible = False
        '
        'SensorY2
        '
        Me.SensorY2.Location = New System.Drawing.Point(17, 135)
        Me.SensorY2.MaxLength = 2
        Me.SensorY2.Name = "SensorY2"
        Me.SensorY2.Size = New System.Drawing.Size(35, 20)
        Me.SensorY2.TabIndex = 26
        Me.SensorY2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY2.Visible = False
        '
        'SensorY1
        '
        Me.SensorY1.Location = New System.Drawing.Point(17, 113)
        Me.SensorY1.MaxLength = 2
        Me.SensorY1.Name = "SensorY1"
        Me.SensorY1.Size = New System.Drawing.Size(35, 20)
        Me.SensorY1.TabIndex = 25
        Me.SensorY1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorY1.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(664, 87)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(34, 20)
        Me.TextBox4.TabIndex = 24
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.Visible = False
        '
        'SensorX16
        '
        Me.SensorX16.Location = New System.Drawing.Point(664, 87)
        Me.SensorX16.MaxLength = 2
        Me.SensorX16.Name = "SensorX16"
        Me.SensorX16.Size = New System.Drawing.Size(34, 20)
        Me.SensorX16.TabIndex = 24
        Me.SensorX16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX16.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(624, 87)
        Me.TextBox3.MaxLength = 2
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(34, 20)
        Me.TextBox3.TabIndex = 23
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(584, 87)
        Me.TextBox2.MaxLength = 2
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(34, 20)
        Me.TextBox2.TabIndex = 22
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.Visible = False
        '
        'SensorX15
        '
        Me.SensorX15.Location = New System.Drawing.Point(624, 87)
        Me.SensorX15.MaxLength = 2
        Me.SensorX15.Name = "SensorX15"
        Me.SensorX15.Size = New System.Drawing.Size(34, 20)
        Me.SensorX15.TabIndex = 23
        Me.SensorX15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX15.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(544, 87)
        Me.TextBox1.MaxLength = 2
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(34, 20)
        Me.TextBox1.TabIndex = 21
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Visible = False
        '
        'SensorX14
        '
        Me.SensorX14.Location = New System.Drawing.Point(584, 87)
        Me.SensorX14.MaxLength = 2
        Me.SensorX14.Name = "SensorX14"
        Me.SensorX14.Size = New System.Drawing.Size(34, 20)
        Me.SensorX14.TabIndex = 22
        Me.SensorX14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX14.Visible = False
        '
        'SensorX13
        '
        Me.SensorX13.Location = New System.Drawing.Point(544, 87)
        Me.SensorX13.MaxLength = 2
        Me.SensorX13.Name = "SensorX13"
        Me.SensorX13.Size = New System.Drawing.Size(34, 20)
        Me.SensorX13.TabIndex = 21
        Me.SensorX13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX13.Visible = False
        '
        'SensorX12
        '
        Me.SensorX12.Location = New System.Drawing.Point(504, 87)
        Me.SensorX12.MaxLength = 2
        Me.SensorX12.Name = "SensorX12"
        Me.SensorX12.Size = New System.Drawing.Size(34, 20)
        Me.SensorX12.TabIndex = 20
        Me.SensorX12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX12.Visible = False
        '
        'SensorX11
        '
        Me.SensorX11.Location = New System.Drawing.Point(464, 87)
        Me.SensorX11.MaxLength = 2
        Me.SensorX11.Name = "SensorX11"
        Me.SensorX11.Size = New System.Drawing.Size(34, 20)
        Me.SensorX11.TabIndex = 19
        Me.SensorX11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX11.Visible = False
        '
        'SensorX10
        '
        Me.SensorX10.Location = New System.Drawing.Point(424, 87)
        Me.SensorX10.MaxLength = 2
        Me.SensorX10.Name = "SensorX10"
        Me.SensorX10.Size = New System.Drawing.Size(34, 20)
        Me.SensorX10.TabIndex = 18
        Me.SensorX10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX10.Visible = False
        '
        'SensorX9
        '
        Me.SensorX9.Location = New System.Drawing.Point(384, 87)
        Me.SensorX9.MaxLength = 2
        Me.SensorX9.Name = "SensorX9"
        Me.SensorX9.Size = New System.Drawing.Size(34, 20)
        Me.SensorX9.TabIndex = 17
        Me.SensorX9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX9.Visible = False
        '
        'SensorX8
        '
        Me.SensorX8.Location = New System.Drawing.Point(344, 87)
        Me.SensorX8.MaxLength = 2
        Me.SensorX8.Name = "SensorX8"
        Me.SensorX8.Size = New System.Drawing.Size(34, 20)
        Me.SensorX8.TabIndex = 16
        Me.SensorX8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX8.Visible = False
        '
        'SensorX7
        '
        Me.SensorX7.Location = New System.Drawing.Point(304, 87)
        Me.SensorX7.MaxLength = 2
        Me.SensorX7.Name = "SensorX7"
        Me.SensorX7.Size = New System.Drawing.Size(34, 20)
        Me.SensorX7.TabIndex = 15
        Me.SensorX7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX7.Visible = False
        '
        'SensorX6
        '
        Me.SensorX6.Location = New System.Drawing.Point(264, 87)
        Me.SensorX6.MaxLength = 2
        Me.SensorX6.Name = "SensorX6"
        Me.SensorX6.Size = New System.Drawing.Size(34, 20)
        Me.SensorX6.TabIndex = 14
        Me.SensorX6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX6.Visible = False
        '
        'SensorX5
        '
        Me.SensorX5.Location = New System.Drawing.Point(224, 87)
        Me.SensorX5.MaxLength = 2
        Me.SensorX5.Name = "SensorX5"
        Me.SensorX5.Size = New System.Drawing.Size(34, 20)
        Me.SensorX5.TabIndex = 13
        Me.SensorX5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX5.Visible = False
        '
        'SensorX4
        '
        Me.SensorX4.Location = New System.Drawing.Point(184, 87)
        Me.SensorX4.MaxLength = 2
        Me.SensorX4.Name = "SensorX4"
        Me.SensorX4.Size = New System.Drawing.Size(34, 20)
        Me.SensorX4.TabIndex = 12
        Me.SensorX4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX4.Visible = False
        '
        'SensorX3
        '
        Me.SensorX3.Location = New System.Drawing.Point(144, 87)
        Me.SensorX3.MaxLength = 2
        Me.SensorX3.Name = "SensorX3"
        Me.SensorX3.Size = New System.Drawing.Size(34, 20)
        Me.SensorX3.TabIndex = 11
        Me.SensorX3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX3.Visible = False
        '
        'SensorX2
        '
        Me.SensorX2.Location = New System.Drawing.Point(104, 87)
        Me.SensorX2.MaxLength = 2
        Me.SensorX2.Name = "SensorX2"
        Me.SensorX2.Size = New System.Drawing.Size(34, 20)
        Me.SensorX2.TabIndex = 10
        Me.SensorX2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.SensorX2.Visible = False
        '
        'SensorX1
        '
        Me.SensorX1.Location = New System.Drawing.Point(64, 87)
        Me.SensorX1.MaxLength = 2
        Me.SensorX1.Name = "SensorX1"
        Me.SensorX1.Size = New System.Drawing.Size(34, 20)
        Me.SensorX1.TabIndex = 9
        Me.SensorX1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButtonMatrix
        '
        Me.RadioButtonMatrix.AutoSize = True
        Me.RadioButtonMatrix.Location = New System.Drawing.Point(167, 28)
        Me.RadioButtonMatrix.Name = "RadioButtonMatrix"
        Me.RadioButtonMatrix.Size = New System.Drawing.Size(53, 17)
        Me.RadioButtonMatrix.TabIndex = 6
        Me.RadioButtonMatrix.TabStop = True
        Me.RadioButtonMatrix.Text = "Matrix"
        Me.RadioButtonMatrix.UseVisualStyleBackColor = True
        '
        'RadioButtonSingle
        '
        Me.RadioButtonSingle.AutoSize = True
        Me.RadioButtonSingle.Checked = True
        Me.RadioButtonSingle.Location = New System.Drawing.Point(67, 28)
        Me.RadioButtonSingle.Name = "RadioButtonSingle"
        Me.RadioButtonSingle.Size = New System.Drawing.Size(82, 17)
        Me.RadioButtonSingle.TabIndex = 5
        Me.RadioButtonSingle.TabStop = True
        Me.RadioButtonSingle.Text = "Einzeltasten"
        Me.RadioButtonSingle.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(164, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Y"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(64, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(14, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "X"
        '
        'NumericUpDownY
        '
        Me.NumericUpDownY.Enabled = False
        Me.NumericUpDownY.Location = New System.Drawing.Point(184, 51)
        Me.NumericUpDownY.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumericUpDownY.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownY.Name = "NumericUpDownY"
        Me.NumericUpDownY.Size = New System.Drawing.Size(37, 20)
        Me.NumericUpDownY.TabIndex = 2
        Me.NumericUpDownY.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumericUpDownX
        '
        Me.NumericUpDownX.Location = New System.Drawing.Point(84, 51)
        Me.NumericUpDownX.Maximum = New Decimal(New Integer() {16, 0, 0, 0})
        Me.NumericUpDownX.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownX.Name = "NumericUpDownX"
        Me.NumericUpDownX.Size = New System.Drawing.Size(40, 20)
        Me.NumericUpDownX.TabIndex = 1
        Me.NumericUpDownX.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeColumns = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.Disable
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.ColumnHeadersVisible = False
        Me.DataGridView.Location = New System.Drawing.Point(58, 113)
        Me.DataGridView.MultiSelect = False
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.RowHeadersVisible = False
        Me.DataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridView.Size = New System.Drawing.Size(643, 176)
        Me.DataGridView.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(54, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 13)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Verfügbare Sensoren"
        '
        'Sensor0
        '
        Me.Sensor0.Enabled = False
        Me.Sensor0.Location = New System.Drawing.Point(60, 45)
        Me.Sensor0.MaxLength = 2
        Me.Sensor0.Name = "Sensor0"
        Me.Sensor0.ReadOnly = True
        Me.Sensor0.Size = New System.Drawing.Size(34, 20)
        Me.Sensor0.TabIndex = 50
        Me.Sensor0.Text = "1"
        Me.Sensor0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor15
        '
        Me.Sensor15.Enabled = False
        Me.Sensor15.Location = New System.Drawing.Point(660, 45)
        Me.Sensor15.MaxLength = 2
        Me.Sensor15.Name = "Sensor15"
        Me.Sensor15.ReadOnly = True
        Me.Sensor15.Size = New System.Drawing.Size(34, 20)
        Me.Sensor15.TabIndex = 49
        Me.Sensor15.Text = "16"
        Me.Sensor15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor14
        '
        Me.Sensor14.Enabled = False
        Me.Sensor14.Location = New System.Drawing.Point(620, 45)
        Me.Sensor14.MaxLength = 2
        Me.Sensor14.Name = "Sensor14"
        Me.Sensor14.ReadOnly = True
        Me.Sensor14.Size = New System.Drawing.Size(34, 20)
        Me.Sensor14.TabIndex = 48
        Me.Sensor14.Text = "15"
        Me.Sensor14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor13
        '
        Me.Sensor13.Enabled = False
        Me.Sensor13.Location = New System.Drawing.Point(580, 45)
        Me.Sensor13.MaxLength = 2
        Me.Sensor13.Name = "Sensor13"
        Me.Sensor13.ReadOnly = True
        Me.Sensor13.Size = New System.Drawing.Size(34, 20)
        Me.Sensor13.TabIndex = 47
        Me.Sensor13.Text = "14"
        Me.Sensor13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor12
        '
        Me.Sensor12.Enabled = False
        Me.Sensor12.Location = New System.Drawing.Point(540, 45)
        Me.Sensor12.MaxLength = 2
        Me.Sensor12.Name = "Sensor12"
        Me.Sensor12.ReadOnly = True
        Me.Sensor12.Size = New System.Drawing.Size(34, 20)
        Me.Sensor12.TabIndex = 46
        Me.Sensor12.Text = "13"
        Me.Sensor12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor11
        '
        Me.Sensor11.Enabled = False
        Me.Sensor11.Location = New System.Drawing.Point(500, 45)
        Me.Sensor11.MaxLength = 2
        Me.Sensor11.Name = "Sensor11"
        Me.Sensor11.ReadOnly = True
        Me.Sensor11.Size = New System.Drawing.Size(34, 20)
        Me.Sensor11.TabIndex = 45
        Me.Sensor11.Text = "12"
        Me.Sensor11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor10
        '
        Me.Sensor10.Enabled = False
        Me.Sensor10.Location = New System.Drawing.Point(460, 45)
        Me.Sensor10.MaxLength = 2
        Me.Sensor10.Name = "Sensor10"
        Me.Sensor10.ReadOnly = True
        Me.Sensor10.Size = New System.Drawing.Size(34, 20)
        Me.Sensor10.TabIndex = 44
        Me.Sensor10.Text = "11"
        Me.Sensor10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor9
        '
        Me.Sensor9.Enabled = False
        Me.Sensor9.Location = New System.Drawing.Point(420, 45)
        Me.Sensor9.MaxLength = 2
        Me.Sensor9.Name = "Sensor9"
        Me.Sensor9.ReadOnly = True
        Me.Sensor9.Size = New System.Drawing.Size(34, 20)
        Me.Sensor9.TabIndex = 43
        Me.Sensor9.Text = "10"
        Me.Sensor9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor8
        '
        Me.Sensor8.Enabled = False
        Me.Sensor8.Location = New System.Drawing.Point(380, 45)
        Me.Sensor8.MaxLength = 2
        Me.Sensor8.Name = "Sensor8"
        Me.Sensor8.ReadOnly = True
        Me.Sensor8.Size = New System.Drawing.Size(34, 20)
        Me.Sensor8.TabIndex = 42
        Me.Sensor8.Text = "9"
        Me.Sensor8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor7
        '
        Me.Sensor7.Enabled = False
        Me.Sensor7.Location = New System.Drawing.Point(340, 45)
        Me.Sensor7.MaxLength = 2
        Me.Sensor7.Name = "Sensor7"
        Me.Sensor7.ReadOnly = True
        Me.Sensor7.Size = New System.Drawing.Size(34, 20)
        Me.Sensor7.TabIndex = 41
        Me.Sensor7.Text = "8"
        Me.Sensor7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor6
        '
        Me.Sensor6.Enabled = False
        Me.Sensor6.Location = New System.Drawing.Point(300, 45)
        Me.Sensor6.MaxLength = 2
        Me.Sensor6.Name = "Sensor6"
        Me.Sensor6.ReadOnly = True
        Me.Sensor6.Size = New System.Drawing.Size(34, 20)
        Me.Sensor6.TabIndex = 40
        Me.Sensor6.Text = "7"
        Me.Sensor6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor5
        '
        Me.Sensor5.Enabled = False
        Me.Sensor5.Location = New System.Drawing.Point(260, 45)
        Me.Sensor5.MaxLength = 2
        Me.Sensor5.Name = "Sensor5"
        Me.Sensor5.ReadOnly = True
        Me.Sensor5.Size = New System.Drawing.Size(34, 20)
        Me.Sensor5.TabIndex = 39
        Me.Sensor5.Text = "6"
        Me.Sensor5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor4
        '
        Me.Sensor4.Enabled = False
        Me.Sensor4.Location = New System.Drawing.Point(220, 45)
        Me.Sensor4.MaxLength = 2
        Me.Sensor4.Name = "Sensor4"
        Me.Sensor4.ReadOnly = True
        Me.Sensor4.Size = New System.Drawing.Size(34, 20)
        Me.Sensor4.TabIndex = 38
        Me.Sensor4.Text = "5"
        Me.Sensor4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor3
        '
        Me.Sensor3.Enabled = False
        Me.Sensor3.Location = New System.Drawing.Point(180, 45)
        Me.Sensor3.MaxLength = 2
        Me.Sensor3.Name = "Sensor3"
        Me.Sensor3.ReadOnly = True
        Me.Sensor3.Size = New System.Drawing.Size(34, 20)
        Me.Sensor3.TabIndex = 37
        Me.Sensor3.Text = "4"
        Me.Sensor3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor2
        '
        Me.Sensor2.Enabled = False
        Me.Sensor2.Location = New System.Drawing.Point(140, 45)
        Me.Sensor2.MaxLength = 2
        Me.Sensor2.Name = "Sensor2"
        Me.Sensor2.ReadOnly = True
        Me.Sensor2.Size = New System.Drawing.Size(34, 20)
        Me.Sensor2.TabIndex = 36
        Me.Sensor2.Text = "3"
        Me.Sensor2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Sensor1
        '
        Me.Sensor1.Enabled = False
        Me.Sensor1.Location = New System.Drawing.Point(100, 45)
        Me.Sensor1.MaxLength = 2
        Me.Sensor1.Name = "Sensor1"
        Me.Sensor1.ReadOnly = True
        Me.Sensor1.Size = New System.Drawing.Size(34, 20)
        Me.Sensor1.TabIndex = 35
        Me.Sensor1.Text = "2"
        Me.Sensor1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(10, 32767)
        Me.TextBox23.MaxLength = 2
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(35, 20)
        Me.TextBox23.TabIndex = 32
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(10, 32767)
        Me.TextBox22.MaxLength = 2
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(35, 20)
        Me.TextBox22.TabIndex = 31
        '
        'ButtonKonfigÜbertragen
        '
        Me.ButtonKonfigÜbertragen.Location = New System.Drawing.Point(619, 10)
        Me.ButtonKonfigÜbertragen.Name = "ButtonKonfigÜbertragen"
        Me.ButtonKonfigÜbertragen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKonfigÜbertragen.TabIndex = 8
        Me.ButtonKonfigÜbertragen.Text = "Übertragen"
        Me.ButtonKonfigÜbertragen.UseVisualStyleBackColor = True
        '
        'ButtonKonfigAuslesen
        '
        Me.ButtonKonfigAuslesen.Location = New System.Drawing.Point(538, 10)
        Me.ButtonKonfigAuslesen.Name = "ButtonKonfigAuslesen"
        Me.ButtonKonfigAuslesen.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKonfigAuslesen.TabIndex = 7
        Me.ButtonKonfigAuslesen.Text = "Auslesen"
        Me.ButtonKonfigAuslesen.UseVisualStyleBackColor = True
        '
        'SerialPort
        '
        Me.SerialPort.BaudRate = 115200
        Me.SerialPort.PortName = "COM3"
        Me.SerialPort.ReadBufferSize = 128
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.ToolStripMenuItem1, Me.Info})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(755, 24)
        Me.MenuStrip.TabIndex = 2
        Me.MenuStrip.Text = "MenuStrip"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LadenToolStripMenuItem, Me.SpeichernToolStripMenuItem, Me.ToolStripSeparator1, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'LadenToolStripMenuItem
        '
        Me.LadenToolStripMenuItem.Name = "LadenToolStripMenuItem"
        Me.LadenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LadenToolStripMenuItem.Text = "Laden"
        '
        'SpeichernToolStripMenuItem
        '
        Me.SpeichernToolStripMenuItem.Name = "SpeichernToolStripMenuItem"
        Me.SpeichernToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SpeichernToolStripMenuItem.Text = "Speichern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(149, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÖffnenToolStripMenuItem, Me.SchließenToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(114, 20)
        Me.ToolStripMenuItem1.Text = "Serielle Schnittstelle"
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'SchließenToolStripMenuItem
        '
        Me.SchließenToolStripMenuItem.Name = "SchließenToolStripMenuItem"
        Me.SchließenToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.SchließenToolStripMenuItem.Text = "Schließen"
        '
        'Info
        '
        Me.Info.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InfoToolStripMenuItem})
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(24, 20)
        Me.Info.Text = "?"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(105, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'OpenFileDialog
        '
        Me.OpenFileDialog.FileName = "OpenFileDialog"
        Me.OpenFileDialog.Filter = "Konfigdateien (*.ini)|*.ini"
        '
        'SaveFileDialog
        '
        Me.SaveFileDialog.Filter = "Konfigdateien (*.ini)|*.ini"
        '
        'Konfiguration
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 462)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Konfiguration"
        Me.Text = "Konfigurationstool für kapazitive Auswerteelektronik"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPageSensor.ResumeLayout(False)
        Me.TabPageSensor.PerformLayout()
        CType(Me.NumericUpDownSchwellwert, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBelegung.ResumeLayout(False)
        Me.TabPageBelegung.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDownY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownX, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
