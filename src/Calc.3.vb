' Turns a coordinate difference (x, y) into a bearing and a distance, and converts angles between
' decimal degrees and a packed degrees.minutes-seconds number (DDD.MMSS). clacJD and clacJD_xs
' compute the same bearing and differ only in packing: DMS keeps whole seconds, DMS_xs keeps two
' decimals of seconds. DEG unpacks that form back to decimal degrees.
Partial Module Calc
    Public Function clacJD(ByVal x As Double, ByVal y As Double) As Double
        Dim JD As Double
        If x = 0 Then
            JD = 90 * Math.Sign(y)
        Else
            ' The first term adds 180 when x is negative, putting the angle in the correct
            ' half-plane; for example x=-1, y=1 gives 180 - 45 = 135.
            JD = 90 * (1 - x / Math.Abs(x)) + Math.Atan(y / x) * 180 / Math.PI
        End If
        If JD < 0 Then
            JD = JD + 360
        End If
        Return DMS(JD) '返回度.分秒
    End Function
    Public Function clacJD_xs(ByVal x As Double, ByVal y As Double) As Double '计算角度
        Dim JD As Double
        If x = 0 Then
            JD = 90 * Math.Sign(y)
        Else
            JD = 90 * (1 - x / Math.Abs(x)) + Math.Atan(y / x) * 180 / Math.PI
        End If
        If JD < 0 Then
            JD = JD + 360
        End If
        Return DMS_xs(JD)
    End Function
    Public Function clacJL(ByVal x As Double, ByVal y As Double) '计算距离
        Dim JL As Double
        JL = Math.Sqrt(x * x + y * y)
        Return JL
    End Function
    Public Function DMS(ByVal x As Double) As Double '度分秒转换
        Dim d, f, m, n, s As Double
        d = Math.Floor(x)
        m = Math.Floor((x - d) * 60)
        s = (x - d - m / 60) * 3600
        ' For example 30.5 gives d=30, m=30, s=0, packed as 30.30; adding 0.00005 before the floor
        ' rounds to the nearest whole second.
        n = (d + m / 100 + s / 10000 + 0.00005) * 10000
        Return Math.Floor(n) / 10000
    End Function
    Public Function DMS_xs(ByVal x As Double) As Double '度分秒转换:秒到小数
        Dim d, f, m, n, s As Double
        d = Math.Floor(x)
        m = Math.Floor((x - d) * 60)
        s = (x - d - m / 60) * 3600
        n = (d + m / 100 + s / 10000 + 0.0000005) * 1000000
        Return Math.Floor(n) / 1000000
    End Function
    Public Function DEG(ByVal x As Double) As Double
        ' The tiny offset stops a value such as 30.30, stored as 30.2999..., from losing a minute
        ' or second digit when floored.
        x = x + 0.0000000000001
        Dim d, f, m, n, s As Double
        d = Math.Floor(x)
        m = Math.Floor((x - d) * 100)
        s = Math.Floor((x - d - m / 100) * 1000000) / 100
        n = d + m / 60 + s / 3600
        Return n
    End Function
End Module
