Partial Public Class AttendanceSheetReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Line812.Tag = ""
        Me.Line812.Top = 2.333333!
        Me.Line812.Width = 0.541666!
        Me.Line812.X1 = 2.916667!
        Me.Line812.X2 = 3.458333!
        Me.Line812.Y1 = 2.333333!
        Me.Line812.Y2 = 2.333333!
        '
        'Line813
        '
        Me.Line813.Height = 0.0!
        Me.Line813.Left = 3.75!
        Me.Line813.LineWeight = 0.0!
        Me.Line813.Name = "Line813"
        Me.Line813.Tag = ""
        Me.Line813.Top = 2.333333!
        Me.Line813.Width = 1.083333!
        Me.Line813.X1 = 3.75!
        Me.Line813.X2 = 4.833333!
        Me.Line813.Y1 = 2.333333!
        Me.Line813.Y2 = 2.333333!
        '
        'Line814
        '
        Me.Line814.Height = 0.0!
        Me.Line814.Left = 5.0!
        Me.Line814.LineWeight = 0.0!
        Me.Line814.Name = "Line814"
        Me.Line814.Tag = ""
        Me.Line814.Top = 2.333333!
        Me.Line814.Width = 2.5!
        Me.Line814.X1 = 5.0!
        Me.Line814.X2 = 7.5!
        Me.Line814.Y1 = 2.333333!
        Me.Line814.Y2 = 2.333333!
        '
        'Line815
        '
        Me.Line815.Height = 0.0!
        Me.Line815.Left = 0.5!
        Me.Line815.LineWeight = 0.0!
        Me.Line815.Name = "Line815"
        Me.Line815.Tag = ""
        Me.Line815.Top = 2.5!
        Me.Line815.Width = 0.541667!
        Me.Line815.X1 = 0.5!
        Me.Line815.X2 = 1.041667!
        Me.Line815.Y1 = 2.5!
        Me.Line815.Y2 = 2.5!
        '
        'Line816
        '
        Me.Line816.Height = 0.0!
        Me.Line816.Left = 1.25!
        Me.Line816.LineWeight = 0.0!
        Me.Line816.Name = "Line816"
        Me.Line816.Tag = ""
        Me.Line816.Top = 2.5!
        Me.Line816.Width = 0.541667!
        Me.Line816.X1 = 1.25!
        Me.Line816.X2 = 1.791667!
        Me.Line816.Y1 = 2.5!
        Me.Line816.Y2 = 2.5!
        '
        'Line817
        '
        Me.Line817.Height = 0.0!
        Me.Line817.Left = 2.083333!
        Me.Line817.LineWeight = 0.0!
        Me.Line817.Name = "Line817"
        Me.Line817.Tag = ""
        Me.Line817.Top = 2.5!
        Me.Line817.Width = 0.541667!
        Me.Line817.X1 = 2.083333!
        Me.Line817.X2 = 2.625!
        Me.Line817.Y1 = 2.5!
        Me.Line817.Y2 = 2.5!
        '
        'Line818
        '
        Me.Line818.Height = 0.0!
        Me.Line818.Left = 2.916667!
        Me.Line818.LineWeight = 0.0!
        Me.Line818.Name = "Line818"
        Me.Line818.Tag = ""
        Me.Line818.Top = 2.5!
        Me.Line818.Width = 0.541666!
        Me.Line818.X1 = 2.916667!
        Me.Line818.X2 = 3.458333!
        Me.Line818.Y1 = 2.5!
        Me.Line818.Y2 = 2.5!
        '
        'Line819
        '
        Me.Line819.Height = 0.0!
        Me.Line819.Left = 3.75!
        Me.Line819.LineWeight = 0.0!
        Me.Line819.Name = "Line819"
        Me.Line819.Tag = ""
        Me.Line819.Top = 2.5!
        Me.Line819.Width = 1.083333!
        Me.Line819.X1 = 3.75!
        Me.Line819.X2 = 4.833333!
        Me.Line819.Y1 = 2.5!
        Me.Line819.Y2 = 2.5!
        '
        'Line820
        '
        Me.Line820.Height = 0.0!
        Me.Line820.Left = 5.0!
        Me.Line820.LineWeight = 0.0!
        Me.Line820.Name = "Line820"
        Me.Line820.Tag = ""
        Me.Line820.Top = 2.5!
        Me.Line820.Width = 2.5!
        Me.Line820.X1 = 5.0!
        Me.Line820.X2 = 7.5!
        Me.Line820.Y1 = 2.5!
        Me.Line820.Y2 = 2.5!
        '
        'Line821
        '
        Me.Line821.Height = 0.0!
        Me.Line821.Left = 0.5!
        Me.Line821.LineWeight = 0.0!
        Me.Line821.Name = "Line821"
        Me.Line821.Tag = ""
        Me.Line821.Top = 2.666667!
        Me.Line821.Width = 0.541667!
        Me.Line821.X1 = 0.5!
        Me.Line821.X2 = 1.041667!
        Me.Line821.Y1 = 2.666667!
        Me.Line821.Y2 = 2.666667!
        '
        'Line822
        '
        Me.Line822.Height = 0.0!
        Me.Line822.Left = 1.25!
        Me.Line822.LineWeight = 0.0!
        Me.Line822.Name = "Line822"
        Me.Line822.Tag = ""
        Me.Line822.Top = 2.666667!
        Me.Line822.Width = 0.541667!
        Me.Line822.X1 = 1.25!
        Me.Line822.X2 = 1.791667!
        Me.Line822.Y1 = 2.666667!
        Me.Line822.Y2 = 2.666667!
        '
        'Line823
        '
        Me.Line823.Height = 0.0!
        Me.Line823.Left = 2.083333!
        Me.Line823.LineWeight = 0.0!
        Me.Line823.Name = "Line823"
        Me.Line823.Tag = ""
        Me.Line823.Top = 2.666667!
        Me.Line823.Width = 0.541667!
        Me.Line823.X1 = 2.083333!
        Me.Line823.X2 = 2.625!
        Me.Line823.Y1 = 2.666667!
        Me.Line823.Y2 = 2.666667!
        '
        'Line824
        '
        Me.Line824.Height = 0.0!
        Me.Line824.Left = 2.916667!
        Me.Line824.LineWeight = 0.0!
        Me.Line824.Name = "Line824"
        Me.Line824.Tag = ""
        Me.Line824.Top = 2.666667!
        Me.Line824.Width = 0.541666!
        Me.Line824.X1 = 2.916667!
        Me.Line824.X2 = 3.458333!
        Me.Line824.Y1 = 2.666667!
        Me.Line824.Y2 = 2.666667!
        '
        'Line825
        '
        Me.Line825.Height = 0.0!
        Me.Line825.Left = 3.75!
        Me.Line825.LineWeight = 0.0!
        Me.Line825.Name = "Line825"
        Me.Line825.Tag = ""
        Me.Line825.Top = 2.666667!
        Me.Line825.Width = 1.083333!
        Me.Line825.X1 = 3.75!
        Me.Line825.X2 = 4.833333!
        Me.Line825.Y1 = 2.666667!
        Me.Line825.Y2 = 2.666667!
        '
        'Line826
        '
        Me.Line826.Height = 0.0!
        Me.Line826.Left = 5.0!
        Me.Line826.LineWeight = 0.0!
        Me.Line826.Name = "Line826"
        Me.Line826.Tag = ""
        Me.Line826.Top = 2.666667!
        Me.Line826.Width = 2.5!
        Me.Line826.X1 = 5.0!
        Me.Line826.X2 = 7.5!
        Me.Line826.Y1 = 2.666667!
        Me.Line826.Y2 = 2.666667!
        '
        'Line827
        '
        Me.Line827.Height = 0.0!
        Me.Line827.Left = 0.5!
        Me.Line827.LineWeight = 0.0!
        Me.Line827.Name = "Line827"
        Me.Line827.Tag = ""
        Me.Line827.Top = 2.833333!
        Me.Line827.Width = 0.541667!
        Me.Line827.X1 = 0.5!
        Me.Line827.X2 = 1.041667!
        Me.Line827.Y1 = 2.833333!
        Me.Line827.Y2 = 2.833333!
        '
        'Line828
        '
        Me.Line828.Height = 0.0!
        Me.Line828.Left = 1.25!
        Me.Line828.LineWeight = 0.0!
        Me.Line828.Name = "Line828"
        Me.Line828.Tag = ""
        Me.Line828.Top = 2.833333!
        Me.Line828.Width = 0.541667!
        Me.Line828.X1 = 1.25!
        Me.Line828.X2 = 1.791667!
        Me.Line828.Y1 = 2.833333!
        Me.Line828.Y2 = 2.833333!
        '
        'Line829
        '
        Me.Line829.Height = 0.0!
        Me.Line829.Left = 2.083333!
        Me.Line829.LineWeight = 0.0!
        Me.Line829.Name = "Line829"
        Me.Line829.Tag = ""
        Me.Line829.Top = 2.833333!
        Me.Line829.Width = 0.541667!
        Me.Line829.X1 = 2.083333!
        Me.Line829.X2 = 2.625!
        Me.Line829.Y1 = 2.833333!
        Me.Line829.Y2 = 2.833333!
        '
        'Line830
        '
        Me.Line830.Height = 0.0!
        Me.Line830.Left = 2.916667!
        Me.Line830.LineWeight = 0.0!
        Me.Line830.Name = "Line830"
        Me.Line830.Tag = ""
        Me.Line830.Top = 2.833333!
        Me.Line830.Width = 0.541666!
        Me.Line830.X1 = 2.916667!
        Me.Line830.X2 = 3.458333!
        Me.Line830.Y1 = 2.833333!
        Me.Line830.Y2 = 2.833333!
        '
        'Line831
        '
        Me.Line831.Height = 0.0!
        Me.Line831.Left = 3.75!
        Me.Line831.LineWeight = 0.0!
        Me.Line831.Name = "Line831"
        Me.Line831.Tag = ""
        Me.Line831.Top = 2.833333!
        Me.Line831.Width = 1.083333!
        Me.Line831.X1 = 3.75!
        Me.Line831.X2 = 4.833333!
        Me.Line831.Y1 = 2.833333!
        Me.Line831.Y2 = 2.833333!
        '
        'Line832
        '
        Me.Line832.Height = 0.0!
        Me.Line832.Left = 5.0!
        Me.Line832.LineWeight = 0.0!
        Me.Line832.Name = "Line832"
        Me.Line832.Tag = ""
        Me.Line832.Top = 2.833333!
        Me.Line832.Width = 2.5!
        Me.Line832.X1 = 5.0!
        Me.Line832.X2 = 7.5!
        Me.Line832.Y1 = 2.833333!
        Me.Line832.Y2 = 2.833333!
        '
        'Line833
        '
        Me.Line833.Height = 0.0!
        Me.Line833.Left = 0.5!
        Me.Line833.LineWeight = 0.0!
        Me.Line833.Name = "Line833"
        Me.Line833.Tag = ""
        Me.Line833.Top = 3.0!
        Me.Line833.Width = 0.541667!
        Me.Line833.X1 = 0.5!
        Me.Line833.X2 = 1.041667!
        Me.Line833.Y1 = 3.0!
        Me.Line833.Y2 = 3.0!
        '
        'Line834
        '
        Me.Line834.Height = 0.0!
        Me.Line834.Left = 1.25!
        Me.Line834.LineWeight = 0.0!
        Me.Line834.Name = "Line834"
        Me.Line834.Tag = ""
        Me.Line834.Top = 3.0!
        Me.Line834.Width = 0.541667!
        Me.Line834.X1 = 1.25!
        Me.Line834.X2 = 1.791667!
        Me.Line834.Y1 = 3.0!
        Me.Line834.Y2 = 3.0!
        '
        'Line835
        '
        Me.Line835.Height = 0.0!
        Me.Line835.Left = 2.083333!
        Me.Line835.LineWeight = 0.0!
        Me.Line835.Name = "Line835"
        Me.Line835.Tag = ""
        Me.Line835.Top = 3.0!
        Me.Line835.Width = 0.541667!
        Me.Line835.X1 = 2.083333!
        Me.Line835.X2 = 2.625!
        Me.Line835.Y1 = 3.0!
        Me.Line835.Y2 = 3.0!
        '
        'Line836
        '
        Me.Line836.Height = 0.0!
        Me.Line836.Left = 2.916667!
        Me.Line836.LineWeight = 0.0!
        Me.Line836.Name = "Line836"
        Me.Line836.Tag = ""
        Me.Line836.Top = 3.0!
        Me.Line836.Width = 0.541666!
        Me.Line836.X1 = 2.916667!
        Me.Line836.X2 = 3.458333!
        Me.Line836.Y1 = 3.0!
        Me.Line836.Y2 = 3.0!
        '
        'Line837
        '
        Me.Line837.Height = 0.0!
        Me.Line837.Left = 3.75!
        Me.Line837.LineWeight = 0.0!
        Me.Line837.Name = "Line837"
        Me.Line837.Tag = ""
        Me.Line837.Top = 3.0!
        Me.Line837.Width = 1.083333!
        Me.Line837.X1 = 3.75!
        Me.Line837.X2 = 4.833333!
        Me.Line837.Y1 = 3.0!
        Me.Line837.Y2 = 3.0!
        '
        'Line838
        '
        Me.Line838.Height = 0.0!
        Me.Line838.Left = 5.0!
        Me.Line838.LineWeight = 0.0!
        Me.Line838.Name = "Line838"
        Me.Line838.Tag = ""
        Me.Line838.Top = 3.0!
        Me.Line838.Width = 2.5!
        Me.Line838.X1 = 5.0!
        Me.Line838.X2 = 7.5!
        Me.Line838.Y1 = 3.0!
        Me.Line838.Y2 = 3.0!
        '
        'Line839
        '
        Me.Line839.Height = 0.0!
        Me.Line839.Left = 0.5!
        Me.Line839.LineWeight = 0.0!
        Me.Line839.Name = "Line839"
        Me.Line839.Tag = ""
        Me.Line839.Top = 3.166667!
        Me.Line839.Width = 0.541667!
        Me.Line839.X1 = 0.5!
        Me.Line839.X2 = 1.041667!
        Me.Line839.Y1 = 3.166667!
        Me.Line839.Y2 = 3.166667!
        '
        'Line840
        '
        Me.Line840.Height = 0.0!
        Me.Line840.Left = 1.25!
        Me.Line840.LineWeight = 0.0!
        Me.Line840.Name = "Line840"
        Me.Line840.Tag = ""
        Me.Line840.Top = 3.166667!
        Me.Line840.Width = 0.541667!
        Me.Line840.X1 = 1.25!
        Me.Line840.X2 = 1.791667!
        Me.Line840.Y1 = 3.166667!
        Me.Line840.Y2 = 3.166667!
        '
        'Line841
        '
        Me.Line841.Height = 0.0!
        Me.Line841.Left = 2.083333!
        Me.Line841.LineWeight = 0.0!
        Me.Line841.Name = "Line841"
        Me.Line841.Tag = ""
        Me.Line841.Top = 3.166667!
        Me.Line841.Width = 0.541667!
        Me.Line841.X1 = 2.083333!
        Me.Line841.X2 = 2.625!
        Me.Line841.Y1 = 3.166667!
        Me.Line841.Y2 = 3.166667!
        '
        'Line842
        '
        Me.Line842.Height = 0.0!
        Me.Line842.Left = 2.916667!
        Me.Line842.LineWeight = 0.0!
        Me.Line842.Name = "Line842"
        Me.Line842.Tag = ""
        Me.Line842.Top = 3.166667!
        Me.Line842.Width = 0.541666!
        Me.Line842.X1 = 2.916667!
        Me.Line842.X2 = 3.458333!
        Me.Line842.Y1 = 3.166667!
        Me.Line842.Y2 = 3.166667!
        '
        'Line843
        '
        Me.Line843.Height = 0.0!
        Me.Line843.Left = 3.75!
        Me.Line843.LineWeight = 0.0!
        Me.Line843.Name = "Line843"
        Me.Line843.Tag = ""
        Me.Line843.Top = 3.166667!
        Me.Line843.Width = 1.083333!
        Me.Line843.X1 = 3.75!
        Me.Line843.X2 = 4.833333!
        Me.Line843.Y1 = 3.166667!
        Me.Line843.Y2 = 3.166667!
        '
        'Line844
        '
        Me.Line844.Height = 0.0!
        Me.Line844.Left = 5.0!
        Me.Line844.LineWeight = 0.0!
        Me.Line844.Name = "Line844"
        Me.Line844.Tag = ""
        Me.Line844.Top = 3.166667!
        Me.Line844.Width = 2.5!
        Me.Line844.X1 = 5.0!
        Me.Line844.X2 = 7.5!
        Me.Line844.Y1 = 3.166667!
        Me.Line844.Y2 = 3.166667!
        '
        'Line845
        '
        Me.Line845.Height = 0.0!
        Me.Line845.Left = 0.5!
        Me.Line845.LineWeight = 0.0!
        Me.Line845.Name = "Line845"
        Me.Line845.Tag = ""
        Me.Line845.Top = 3.333333!
        Me.Line845.Width = 0.541667!
        Me.Line845.X1 = 0.5!
        Me.Line845.X2 = 1.041667!
        Me.Line845.Y1 = 3.333333!
        Me.Line845.Y2 = 3.333333!
        '
        'Line846
        '
        Me.Line846.Height = 0.0!
        Me.Line846.Left = 1.25!
        Me.Line846.LineWeight = 0.0!
        Me.Line846.Name = "Line846"
        Me.Line846.Tag = ""
        Me.Line846.Top = 3.333333!
        Me.Line846.Width = 0.541667!
        Me.Line846.X1 = 1.25!
        Me.Line846.X2 = 1.791667!
        Me.Line846.Y1 = 3.333333!
        Me.Line846.Y2 = 3.333333!
        '
        'Line847
        '
        Me.Line847.Height = 0.0!
        Me.Line847.Left = 2.083333!
        Me.Line847.LineWeight = 0.0!
        Me.Line847.Name = "Line847"
        Me.Line847.Tag = ""
        Me.Line847.Top = 3.333333!
        Me.Line847.Width = 0.541667!
        Me.Line847.X1 = 2.083333!
        Me.Line847.X2 = 2.625!
        Me.Line847.Y1 = 3.333333!
        Me.Line847.Y2 = 3.333333!
        '
        'Line848
        '
        Me.Line848.Height = 0.0!
        Me.Line848.Left = 2.916667!
        Me.Line848.LineWeight = 0.0!
        Me.Line848.Name = "Line848"
        Me.Line848.Tag = ""
        Me.Line848.Top = 3.333333!
        Me.Line848.Width = 0.541666!
        Me.Line848.X1 = 2.916667!
        Me.Line848.X2 = 3.458333!
        Me.Line848.Y1 = 3.333333!
        Me.Line848.Y2 = 3.333333!
        '
        'Line849
        '
        Me.Line849.Height = 0.0!
        Me.Line849.Left = 3.75!
        Me.Line849.LineWeight = 0.0!
        Me.Line849.Name = "Line849"
        Me.Line849.Tag = ""
        Me.Line849.Top = 3.333333!
        Me.Line849.Width = 1.083333!
        Me.Line849.X1 = 3.75!
        Me.Line849.X2 = 4.833333!
        Me.Line849.Y1 = 3.333333!
        Me.Line849.Y2 = 3.333333!
        '
        'Line850
        '
        Me.Line850.Height = 0.0!
        Me.Line850.Left = 5.0!
        Me.Line850.LineWeight = 0.0!
        Me.Line850.Name = "Line850"
        Me.Line850.Tag = ""
        Me.Line850.Top = 3.333333!
        Me.Line850.Width = 2.5!
        Me.Line850.X1 = 5.0!
        Me.Line850.X2 = 7.5!
        Me.Line850.Y1 = 3.333333!
        Me.Line850.Y2 = 3.333333!
        '
        'Line851
        '
        Me.Line851.Height = 0.0!
        Me.Line851.Left = 0.5!
        Me.Line851.LineWeight = 0.0!
        Me.Line851.Name = "Line851"
        Me.Line851.Tag = ""
        Me.Line851.Top = 3.5!
        Me.Line851.Width = 0.541667!
        Me.Line851.X1 = 0.5!
        Me.Line851.X2 = 1.041667!
        Me.Line851.Y1 = 3.5!
        Me.Line851.Y2 = 3.5!
        '
        'Line852
        '
        Me.Line852.Height = 0.0!
        Me.Line852.Left = 1.25!
        Me.Line852.LineWeight = 0.0!
        Me.Line852.Name = "Line852"
        Me.Line852.Tag = ""
        Me.Line852.Top = 3.5!
        Me.Line852.Width = 0.541667!
        Me.Line852.X1 = 1.25!
        Me.Line852.X2 = 1.791667!
        Me.Line852.Y1 = 3.5!
        Me.Line852.Y2 = 3.5!
        '
        'Line853
        '
        Me.Line853.Height = 0.0!
        Me.Line853.Left = 2.083333!
        Me.Line853.LineWeight = 0.0!
        Me.Line853.Name = "Line853"
        Me.Line853.Tag = ""
        Me.Line853.Top = 3.5!
        Me.Line853.Width = 0.541667!
        Me.Line853.X1 = 2.083333!
        Me.Line853.X2 = 2.625!
        Me.Line853.Y1 = 3.5!
        Me.Line853.Y2 = 3.5!
        '
        'Line854
        '
        Me.Line854.Height = 0.0!
        Me.Line854.Left = 2.916667!
        Me.Line854.LineWeight = 0.0!
        Me.Line854.Name = "Line854"
        Me.Line854.Tag = ""
        Me.Line854.Top = 3.5!
        Me.Line854.Width = 0.541666!
        Me.Line854.X1 = 2.916667!
        Me.Line854.X2 = 3.458333!
        Me.Line854.Y1 = 3.5!
        Me.Line854.Y2 = 3.5!
        '
        'Line855
        '
        Me.Line855.Height = 0.0!
        Me.Line855.Left = 3.75!
        Me.Line855.LineWeight = 0.0!
        Me.Line855.Name = "Line855"
        Me.Line855.Tag = ""
        Me.Line855.Top = 3.5!
        Me.Line855.Width = 1.083333!
        Me.Line855.X1 = 3.75!
        Me.Line855.X2 = 4.833333!
        Me.Line855.Y1 = 3.5!
        Me.Line855.Y2 = 3.5!
        '
        'Line856
        '
        Me.Line856.Height = 0.0!
        Me.Line856.Left = 5.0!
        Me.Line856.LineWeight = 0.0!
        Me.Line856.Name = "Line856"
        Me.Line856.Tag = ""
        Me.Line856.Top = 3.5!
        Me.Line856.Width = 2.5!
        Me.Line856.X1 = 5.0!
        Me.Line856.X2 = 7.5!
        Me.Line856.Y1 = 3.5!
        Me.Line856.Y2 = 3.5!
        '
        'Line857
        '
        Me.Line857.Height = 0.0!
        Me.Line857.Left = 0.5!
        Me.Line857.LineWeight = 0.0!
        Me.Line857.Name = "Line857"
        Me.Line857.Tag = ""
        Me.Line857.Top = 3.666667!
        Me.Line857.Width = 0.541667!
        Me.Line857.X1 = 0.5!
        Me.Line857.X2 = 1.041667!
        Me.Line857.Y1 = 3.666667!
        Me.Line857.Y2 = 3.666667!
        '
        'Line858
        '
        Me.Line858.Height = 0.0!
        Me.Line858.Left = 1.25!
        Me.Line858.LineWeight = 0.0!
        Me.Line858.Name = "Line858"
        Me.Line858.Tag = ""
        Me.Line858.Top = 3.666667!
        Me.Line858.Width = 0.541667!
        Me.Line858.X1 = 1.25!
        Me.Line858.X2 = 1.791667!
        Me.Line858.Y1 = 3.666667!
        Me.Line858.Y2 = 3.666667!
        '
        'Line859
        '
        Me.Line859.Height = 0.0!
        Me.Line859.Left = 2.083333!
        Me.Line859.LineWeight = 0.0!
        Me.Line859.Name = "Line859"
        Me.Line859.Tag = ""
        Me.Line859.Top = 3.666667!
        Me.Line859.Width = 0.541667!
        Me.Line859.X1 = 2.083333!
        Me.Line859.X2 = 2.625!
        Me.Line859.Y1 = 3.666667!
        Me.Line859.Y2 = 3.666667!
        '
        'Line860
        '
        Me.Line860.Height = 0.0!
        Me.Line860.Left = 2.916667!
        Me.Line860.LineWeight = 0.0!
        Me.Line860.Name = "Line860"
        Me.Line860.Tag = ""
        Me.Line860.Top = 3.666667!
        Me.Line860.Width = 0.541666!
        Me.Line860.X1 = 2.916667!
        Me.Line860.X2 = 3.458333!
        Me.Line860.Y1 = 3.666667!
        Me.Line860.Y2 = 3.666667!
        '
        'Line861
        '
        Me.Line861.Height = 0.0!
        Me.Line861.Left = 3.75!
        Me.Line861.LineWeight = 0.0!
        Me.Line861.Name = "Line861"
        Me.Line861.Tag = ""
        Me.Line861.Top = 3.666667!
        Me.Line861.Width = 1.083333!
        Me.Line861.X1 = 3.75!
        Me.Line861.X2 = 4.833333!
        Me.Line861.Y1 = 3.666667!
        Me.Line861.Y2 = 3.666667!
        '
        'Line862
        '
        Me.Line862.Height = 0.0!
        Me.Line862.Left = 5.0!
        Me.Line862.LineWeight = 0.0!
        Me.Line862.Name = "Line862"
        Me.Line862.Tag = ""
        Me.Line862.Top = 3.666667!
        Me.Line862.Width = 2.5!
        Me.Line862.X1 = 5.0!
        Me.Line862.X2 = 7.5!
        Me.Line862.Y1 = 3.666667!
        Me.Line862.Y2 = 3.666667!
        '
        'Line863
        '
        Me.Line863.Height = 0.0!
        Me.Line863.Left = 0.5!
        Me.Line863.LineWeight = 0.0!
        Me.Line863.Name = "Line863"
        Me.Line863.Tag = ""
        Me.Line863.Top = 3.833333!
        Me.Line863.Width = 0.541667!
        Me.Line863.X1 = 0.5!
        Me.Line863.X2 = 1.041667!
        Me.Line863.Y1 = 3.833333!
        Me.Line863.Y2 = 3.833333!
        '
        'Line864
        '
        Me.Line864.Height = 0.0!
        Me.Line864.Left = 1.25!
        Me.Line864.LineWeight = 0.0!
        Me.Line864.Name = "Line864"
        Me.Line864.Tag = ""
        Me.Line864.Top = 3.833333!
        Me.Line864.Width = 0.541667!
        Me.Line864.X1 = 1.25!
        Me.Line864.X2 = 1.791667!
        Me.Line864.Y1 = 3.833333!
        Me.Line864.Y2 = 3.833333!
        '
        'Line865
        '
        Me.Line865.Height = 0.0!
        Me.Line865.Left = 2.083333!
        Me.Line865.LineWeight = 0.0!
        Me.Line865.Name = "Line865"
        Me.Line865.Tag = ""
        Me.Line865.Top = 3.833333!
        Me.Line865.Width = 0.541667!
        Me.Line865.X1 = 2.083333!
        Me.Line865.X2 = 2.625!
        Me.Line865.Y1 = 3.833333!
        Me.Line865.Y2 = 3.833333!
        '
        'Line866
        '
        Me.Line866.Height = 0.0!
        Me.Line866.Left = 2.916667!
        Me.Line866.LineWeight = 0.0!
        Me.Line866.Name = "Line866"
        Me.Line866.Tag = ""
        Me.Line866.Top = 3.833333!
        Me.Line866.Width = 0.541666!
        Me.Line866.X1 = 2.916667!
        Me.Line866.X2 = 3.458333!
        Me.Line866.Y1 = 3.833333!
        Me.Line866.Y2 = 3.833333!
        '
        'Line867
        '
        Me.Line867.Height = 0.0!
        Me.Line867.Left = 3.75!
        Me.Line867.LineWeight = 0.0!
        Me.Line867.Name = "Line867"
        Me.Line867.Tag = ""
        Me.Line867.Top = 3.833333!
        Me.Line867.Width = 1.083333!
        Me.Line867.X1 = 3.75!
        Me.Line867.X2 = 4.833333!
        Me.Line867.Y1 = 3.833333!
        Me.Line867.Y2 = 3.833333!
        '
        'Line868
        '
        Me.Line868.Height = 0.0!
        Me.Line868.Left = 5.0!
        Me.Line868.LineWeight = 0.0!
        Me.Line868.Name = "Line868"
        Me.Line868.Tag = ""
        Me.Line868.Top = 3.833333!
        Me.Line868.Width = 2.5!
        Me.Line868.X1 = 5.0!
        Me.Line868.X2 = 7.5!
        Me.Line868.Y1 = 3.833333!
        Me.Line868.Y2 = 3.833333!
        '
        'Line869
        '
        Me.Line869.Height = 0.0!
        Me.Line869.Left = 0.5!
        Me.Line869.LineWeight = 0.0!
        Me.Line869.Name = "Line869"
        Me.Line869.Tag = ""
        Me.Line869.Top = 4.0!
        Me.Line869.Width = 0.541667!
        Me.Line869.X1 = 0.5!
        Me.Line869.X2 = 1.041667!
        Me.Line869.Y1 = 4.0!
        Me.Line869.Y2 = 4.0!
        '
        'Line870
        '
        Me.Line870.Height = 0.0!
        Me.Line870.Left = 1.25!
        Me.Line870.LineWeight = 0.0!
        Me.Line870.Name = "Line870"
        Me.Line870.Tag = ""
        Me.Line870.Top = 4.0!
        Me.Line870.Width = 0.541667!
        Me.Line870.X1 = 1.25!
        Me.Line870.X2 = 1.791667!
        Me.Line870.Y1 = 4.0!
        Me.Line870.Y2 = 4.0!
        '
        'Line871
        '
        Me.Line871.Height = 0.0!
        Me.Line871.Left = 2.083333!
        Me.Line871.LineWeight = 0.0!
        Me.Line871.Name = "Line871"
        Me.Line871.Tag = ""
        Me.Line871.Top = 4.0!
        Me.Line871.Width = 0.541667!
        Me.Line871.X1 = 2.083333!
        Me.Line871.X2 = 2.625!
        Me.Line871.Y1 = 4.0!
        Me.Line871.Y2 = 4.0!
        '
        'Line872
        '
        Me.Line872.Height = 0.0!
        Me.Line872.Left = 2.916667!
        Me.Line872.LineWeight = 0.0!
        Me.Line872.Name = "Line872"
        Me.Line872.Tag = ""
        Me.Line872.Top = 4.0!
        Me.Line872.Width = 0.541666!
        Me.Line872.X1 = 2.916667!
        Me.Line872.X2 = 3.458333!
        Me.Line872.Y1 = 4.0!
        Me.Line872.Y2 = 4.0!
        '
        'Line873
        '
        Me.Line873.Height = 0.0!
        Me.Line873.Left = 3.75!
        Me.Line873.LineWeight = 0.0!
        Me.Line873.Name = "Line873"
        Me.Line873.Tag = ""
        Me.Line873.Top = 4.0!
        Me.Line873.Width = 1.083333!
        Me.Line873.X1 = 3.75!
        Me.Line873.X2 = 4.833333!
        Me.Line873.Y1 = 4.0!
        Me.Line873.Y2 = 4.0!
        '
        'Line874
        '
        Me.Line874.Height = 0.0!
        Me.Line874.Left = 5.0!
        Me.Line874.LineWeight = 0.0!
        Me.Line874.Name = "Line874"
        Me.Line874.Tag = ""
        Me.Line874.Top = 4.0!
        Me.Line874.Width = 2.5!
        Me.Line874.X1 = 5.0!
        Me.Line874.X2 = 7.5!
        Me.Line874.Y1 = 4.0!
        Me.Line874.Y2 = 4.0!
        '
        'Line875
        '
        Me.Line875.Height = 0.0!
        Me.Line875.Left = 0.5!
        Me.Line875.LineWeight = 0.0!
        Me.Line875.Name = "Line875"
        Me.Line875.Tag = ""
        Me.Line875.Top = 4.166667!
        Me.Line875.Width = 0.541667!
        Me.Line875.X1 = 0.5!
        Me.Line875.X2 = 1.041667!
        Me.Line875.Y1 = 4.166667!
        Me.Line875.Y2 = 4.166667!
        '
        'Line876
        '
        Me.Line876.Height = 0.0!
        Me.Line876.Left = 1.25!
        Me.Line876.LineWeight = 0.0!
        Me.Line876.Name = "Line876"
        Me.Line876.Tag = ""
        Me.Line876.Top = 4.166667!
        Me.Line876.Width = 0.541667!
        Me.Line876.X1 = 1.25!
        Me.Line876.X2 = 1.791667!
        Me.Line876.Y1 = 4.166667!
        Me.Line876.Y2 = 4.166667!
        '
        'Line877
        '
        Me.Line877.Height = 0.0!
        Me.Line877.Left = 2.083333!
        Me.Line877.LineWeight = 0.0!
        Me.Line877.Name = "Line877"
        Me.Line877.Tag = ""
        Me.Line877.Top = 4.166667!
        Me.Line877.Width = 0.541667!
        Me.Line877.X1 = 2.083333!
        Me.Line877.X2 = 2.625!
        Me.Line877.Y1 = 4.166667!
        Me.Line877.Y2 = 4.166667!
        '
        'Line878
        '
        Me.Line878.Height = 0.0!
        Me.Line878.Left = 2.916667!
        Me.Line878.LineWeight = 0.0!
        Me.Line878.Name = "Line878"
        Me.Line878.Tag = ""
        Me.Line878.Top = 4.166667!
        Me.Line878.Width = 0.541666!
        Me.Line878.X1 = 2.916667!
        Me.Line878.X2 = 3.458333!
        Me.Line878.Y1 = 4.166667!
        Me.Line878.Y2 = 4.166667!
        '
        'Line879
        '
        Me.Line879.Height = 0.0!
        Me.Line879.Left = 3.75!
        Me.Line879.LineWeight = 0.0!
        Me.Line879.Name = "Line879"
        Me.Line879.Tag = ""
        Me.Line879.Top = 4.166667!
        Me.Line879.Width = 1.083333!
        Me.Line879.X1 = 3.75!
        Me.Line879.X2 = 4.833333!
        Me.Line879.Y1 = 4.166667!
        Me.Line879.Y2 = 4.166667!
        '
        'Line880
        '
        Me.Line880.Height = 0.0!
        Me.Line880.Left = 5.0!
        Me.Line880.LineWeight = 0.0!
        Me.Line880.Name = "Line880"
        Me.Line880.Tag = ""
        Me.Line880.Top = 4.166667!
        Me.Line880.Width = 2.5!
        Me.Line880.X1 = 5.0!
        Me.Line880.X2 = 7.5!
        Me.Line880.Y1 = 4.166667!
        Me.Line880.Y2 = 4.166667!
        '
        'Line881
        '
        Me.Line881.Height = 0.0!
        Me.Line881.Left = 0.5!
        Me.Line881.LineWeight = 0.0!
        Me.Line881.Name = "Line881"
        Me.Line881.Tag = ""
        Me.Line881.Top = 4.333333!
        Me.Line881.Width = 0.541667!
        Me.Line881.X1 = 0.5!
        Me.Line881.X2 = 1.041667!
        Me.Line881.Y1 = 4.333333!
        Me.Line881.Y2 = 4.333333!
        '
        'Line882
        '
        Me.Line882.Height = 0.0!
        Me.Line882.Left = 1.25!
        Me.Line882.LineWeight = 0.0!
        Me.Line882.Name = "Line882"
        Me.Line882.Tag = ""
        Me.Line882.Top = 4.333333!
        Me.Line882.Width = 0.541667!
        Me.Line882.X1 = 1.25!
        Me.Line882.X2 = 1.791667!
        Me.Line882.Y1 = 4.333333!
        Me.Line882.Y2 = 4.333333!
        '
        'Line883
        '
        Me.Line883.Height = 0.0!
        Me.Line883.Left = 2.083333!
        Me.Line883.LineWeight = 0.0!
        Me.Line883.Name = "Line883"
        Me.Line883.Tag = ""
        Me.Line883.Top = 4.333333!
        Me.Line883.Width = 0.541667!
        Me.Line883.X1 = 2.083333!
        Me.Line883.X2 = 2.625!
        Me.Line883.Y1 = 4.333333!
        Me.Line883.Y2 = 4.333333!
        '
        'Line884
        '
        Me.Line884.Height = 0.0!
        Me.Line884.Left = 2.916667!
        Me.Line884.LineWeight = 0.0!
        Me.Line884.Name = "Line884"
        Me.Line884.Tag = ""
        Me.Line884.Top = 4.333333!
        Me.Line884.Width = 0.541666!
        Me.Line884.X1 = 2.916667!
        Me.Line884.X2 = 3.458333!
        Me.Line884.Y1 = 4.333333!
        Me.Line884.Y2 = 4.333333!
        '
        'Line885
        '
        Me.Line885.Height = 0.0!
        Me.Line885.Left = 3.75!
        Me.Line885.LineWeight = 0.0!
        Me.Line885.Name = "Line885"
        Me.Line885.Tag = ""
        Me.Line885.Top = 4.333333!
        Me.Line885.Width = 1.083333!
        Me.Line885.X1 = 3.75!
        Me.Line885.X2 = 4.833333!
        Me.Line885.Y1 = 4.333333!
        Me.Line885.Y2 = 4.333333!
        '
        'Line886
        '
        Me.Line886.Height = 0.0!
        Me.Line886.Left = 5.0!
        Me.Line886.LineWeight = 0.0!
        Me.Line886.Name = "Line886"
        Me.Line886.Tag = ""
        Me.Line886.Top = 4.333333!
        Me.Line886.Width = 2.5!
        Me.Line886.X1 = 5.0!
        Me.Line886.X2 = 7.5!
        Me.Line886.Y1 = 4.333333!
        Me.Line886.Y2 = 4.333333!
        '
        'Line887
        '
        Me.Line887.Height = 0.0!
        Me.Line887.Left = 0.5!
        Me.Line887.LineWeight = 0.0!
        Me.Line887.Name = "Line887"
        Me.Line887.Tag = ""
        Me.Line887.Top = 4.5!
        Me.Line887.Width = 0.541667!
        Me.Line887.X1 = 0.5!
        Me.Line887.X2 = 1.041667!
        Me.Line887.Y1 = 4.5!
        Me.Line887.Y2 = 4.5!
        '
        'Line888
        '
        Me.Line888.Height = 0.0!
        Me.Line888.Left = 1.25!
        Me.Line888.LineWeight = 0.0!
        Me.Line888.Name = "Line888"
        Me.Line888.Tag = ""
        Me.Line888.Top = 4.5!
        Me.Line888.Width = 0.541667!
        Me.Line888.X1 = 1.25!
        Me.Line888.X2 = 1.791667!
        Me.Line888.Y1 = 4.5!
        Me.Line888.Y2 = 4.5!
        '
        'Line889
        '
        Me.Line889.Height = 0.0!
        Me.Line889.Left = 2.083333!
        Me.Line889.LineWeight = 0.0!
        Me.Line889.Name = "Line889"
        Me.Line889.Tag = ""
        Me.Line889.Top = 4.5!
        Me.Line889.Width = 0.541667!
        Me.Line889.X1 = 2.083333!
        Me.Line889.X2 = 2.625!
        Me.Line889.Y1 = 4.5!
        Me.Line889.Y2 = 4.5!
        '
        'Line890
        '
        Me.Line890.Height = 0.0!
        Me.Line890.Left = 2.916667!
        Me.Line890.LineWeight = 0.0!
        Me.Line890.Name = "Line890"
        Me.Line890.Tag = ""
        Me.Line890.Top = 4.5!
        Me.Line890.Width = 0.541666!
        Me.Line890.X1 = 2.916667!
        Me.Line890.X2 = 3.458333!
        Me.Line890.Y1 = 4.5!
        Me.Line890.Y2 = 4.5!
        '
        'Line891
        '
        Me.Line891.Height = 0.0!
        Me.Line891.Left = 3.75!
        Me.Line891.LineWeight = 0.0!
        Me.Line891.Name = "Line891"
        Me.Line891.Tag = ""
        Me.Line891.Top = 4.5!
        Me.Line891.Width = 1.083333!
        Me.Line891.X1 = 3.75!
        Me.Line891.X2 = 4.833333!
        Me.Line891.Y1 = 4.5!
        Me.Line891.Y2 = 4.5!
        '
        'Line892
        '
        Me.Line892.Height = 0.0!
        Me.Line892.Left = 5.0!
        Me.Line892.LineWeight = 0.0!
        Me.Line892.Name = "Line892"
        Me.Line892.Tag = ""
        Me.Line892.Top = 4.5!
        Me.Line892.Width = 2.5!
        Me.Line892.X1 = 5.0!
        Me.Line892.X2 = 7.5!
        Me.Line892.Y1 = 4.5!
        Me.Line892.Y2 = 4.5!
        '
        'Line893
        '
        Me.Line893.Height = 0.0!
        Me.Line893.Left = 0.5!
        Me.Line893.LineWeight = 0.0!
        Me.Line893.Name = "Line893"
        Me.Line893.Tag = ""
        Me.Line893.Top = 4.666667!
        Me.Line893.Width = 0.541667!
        Me.Line893.X1 = 0.5!
        Me.Line893.X2 = 1.041667!
        Me.Line893.Y1 = 4.666667!
        Me.Line893.Y2 = 4.666667!
        '
        'Line894
        '
        Me.Line894.Height = 0.0!
        Me.Line894.Left = 1.25!
        Me.Line894.LineWeight = 0.0!
        Me.Line894.Name = "Line894"
        Me.Line894.Tag = ""
        Me.Line894.Top = 4.666667!
        Me.Line894.Width = 0.541667!
        Me.Line894.X1 = 1.25!
        Me.Line894.X2 = 1.791667!
        Me.Line894.Y1 = 4.666667!
        Me.Line894.Y2 = 4.666667!
        '
        'Line895
        '
        Me.Line895.Height = 0.0!
        Me.Line895.Left = 2.083333!
        Me.Line895.LineWeight = 0.0!
        Me.Line895.Name = "Line895"
        Me.Line895.Tag = ""
        Me.Line895.Top = 4.666667!
        Me.Line895.Width = 0.541667!
        Me.Line895.X1 = 2.083333!
        Me.Line895.X2 = 2.625!
        Me.Line895.Y1 = 4.666667!
        Me.Line895.Y2 = 4.666667!
        '
        'Line896
        '
        Me.Line896.Height = 0.0!
        Me.Line896.Left = 2.916667!
        Me.Line896.LineWeight = 0.0!
        Me.Line896.Name = "Line896"
        Me.Line896.Tag = ""
        Me.Line896.Top = 4.666667!
        Me.Line896.Width = 0.541666!
        Me.Line896.X1 = 2.916667!

    End Sub

End Class
