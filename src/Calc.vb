' Holds program-wide state as public module fields (flags, path strings, scalar values and many
' unbounded Double arrays) that any code in the project can read or change without qualification,
' plus one helper that returns the running assembly's folder. Because a module has a single shared
' copy of each field, every caller sees the same values, and any array here stays Nothing until it
' is dimensioned. Option Strict Off lets this file use implicit narrowing conversions and late
' binding.
Option Strict Off
Option Explicit On
Partial Module Calc
    Public plo As Boolean
    Public bAbout As Boolean
    Public bDl As Boolean
    Public AppPath As String
    Public openFileName As String
    ''' <summary>
    ''' In VB.NET a comma list followed by one As clause gives every name that type, so all three of
    ''' these are Double and start at 0.
    ''' </summary>
    Public cx, cy, plfylc As Double
    Public zplc, zpgc, zpkd, zpfwj As Double '  专属里程，专属高程，专属宽度，坡度要求
    Public sdzpcz, sdzpdz, zppt As Double '设定坡度拆断，设定坡度断坡，专属坡头
    Public xdzpcz, xdzpdz, zpgd As Double '   '现地坡头高程，平头高程
    Public tftj, wftj As Integer
    Public xzgd As Double ' '现在高度

    Public bc As Double
    Public dxdi As Integer
    Public tzi, tyi, wzi, wyi As Integer

    ''' <summary>
    ''' Being Const, the value is substituted at compile time and cannot be reassigned at run time.
    ''' </summary>
    Public Const a As Integer = 96

    ''' <summary>
    ''' The three dxd arrays are declared separately, so nothing here ties their lengths together;
    ''' code that indexes them in parallel must size them alike.
    ''' </summary>
    Public dxdName() As String ' 定线点名
    Public dxdX() As Double ' X
    Public dxdY() As Double ' Y

    Public ddd As Integer
    '''''''''''''''''''''''''
    '''''''''交点数据记录数组
    '''''''''''''''''''''''''
    Public jdlc() As Double  ' 交点里程
    ' 外业
    Public jdx() As Double
    Public jdy() As Double
    Public jdto() As Double
    Public jdtt() As Double
    Public jdlo() As Double
    Public jdlt() As Double
    Public jdl() As Double
    Public jdr() As Double
    '''''''''''''''''''''''''
    '''''''''中边桩数据数组
    '''''''''''''''''''''''''
    ' 外业

    ' 内业

    ' 内业
    '''''''''''''''''''''''''
    '''''''''长宽高程测量数组
    '''''''''''''''''''''''''
    ' 外业

    ' 内业

    '''''''''''''''''''''''''
    '''''''''定里程数组
    '''''''''''''''''''''''''
    ' 外业
    Public dlq() As Double
    Public dlz() As Double
    Public dlc() As Double

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Public tzkq(), tzkoq(), tzktq(), tzksq(), tzkfq(), tzkvq() As Double
    Public tzgoq(), tzgtq(), tzgsq(), tzgfq() As Double
    Public tzpoq(), tzptq(), tzpsq(), tzpfq(), tzpvq() As Double
    Public tzkz(), tzkoz(), tzktz(), tzksz(), tzkfz(), tzkvz() As Double
    Public tzgoz(), tzgtz(), tzgsz(), tzgfz() As Double
    Public tzpoz(), tzptz(), tzpsz(), tzpfz(), tzpvz() As Double

    Public tykq(), tykoq(), tyktq(), tyksq(), tykfq(), tykvq() As Double
    Public tygoq(), tygtq(), tygsq(), tygfq() As Double
    Public typoq(), typtq(), typsq(), typfq(), typvq() As Double
    Public tykz(), tykoz(), tyktz(), tyksz(), tykfz(), tykvz() As Double
    Public tygoz(), tygtz(), tygsz(), tygfz() As Double
    Public typoz(), typtz(), typsz(), typfz(), typvz() As Double

    ''' <summary>
    ''' The wz and wy groups carry more arrays per list than the tz and ty groups.
    ''' </summary>
    Public wzkq(), wzkoq(), wzktq(), wzksq(), wzkfq(), wzkvq(), wzkxq(), wzkeq(), wzkhq(), wzknq(), wzkzq() As Double
    Public wzgoq(), wzgtq(), wzgsq(), wzgfq(), wzgvq(), wzgxq(), wzgeq(), wzghq(), wzgnq() As Double
    Public wzpoq(), wzptq(), wzpsq(), wzpfq(), wzpvq(), wzpxq(), wzpeq(), wzphq(), wzpnq(), wzpzq() As Double
    Public wzkz(), wzkoz(), wzktz(), wzksz(), wzkfz(), wzkvz(), wzkxz(), wzkez(), wzkhz(), wzknz(), wzkzz() As Double
    Public wzgoz(), wzgtz(), wzgsz(), wzgfz(), wzgvz(), wzgxz(), wzgez(), wzghz(), wzgnz() As Double
    Public wzpoz(), wzptz(), wzpsz(), wzpfz(), wzpvz(), wzpxz(), wzpez(), wzphz(), wzpnz(), wzpzz() As Double

    Public wykq(), wykoq(), wyktq(), wyksq(), wykfq(), wykvq(), wykxq(), wykeq(), wykhq(), wyknq(), wykzq() As Double
    Public wygoq(), wygtq(), wygsq(), wygfq(), wygvq(), wygxq(), wygeq(), wyghq(), wygnq() As Double
    Public wypoq(), wyptq(), wypsq(), wypfq(), wypvq(), wypxq(), wypeq(), wyphq(), wypnq(), wypzq() As Double
    Public wykz(), wykoz(), wyktz(), wyksz(), wykfz(), wykvz(), wykxz(), wykez(), wykhz(), wyknz(), wykzz() As Double
    Public wygoz(), wygtz(), wygsz(), wygfz(), wygvz(), wygxz(), wygez(), wyghz(), wygnz() As Double
    Public wypoz(), wyptz(), wypsz(), wypfz(), wypvz(), wypxz(), wypez(), wyphz(), wypnz(), wypzz() As Double
    '''''''''''''''''''''''''''''''''''''''

    Public fygc As Double ' 路段要求的宽度
    Public tempTfh As Integer
    Public lstIndex As Integer
    Public tw As Double ' 土围堤地面到目前插桩高程的高差
    Public cgc As Double ' 插桩X
    Public yz As Double ' 圆桩左Y值

    '''''''''''''''''''''''''''''''''''''''''''''''
    ''默认参数，中线里程 = 0
    '中边坡度、高程、宽度
    Private yzkdo, yzgdo, yzpdo As Double
    '中尾坡度、高程、宽度
    Private yzkdt, yzgdt, yzpdt As Double
    Private yzkds, yzgds, yzpds As Double
    Private yzkdf, yzgdf, yzpdf As Double
    Private yzkdv, yzgdv, yzpdv As Double
    Private yzkdx, yzgdx, yzpdx As Double
    Private yzkde, yzgde, yzpde As Double
    Private yzkdh, yzgdh, yzpdh As Double
    Private yzkdn, yzgdn, yzpdn As Double
    ''' <summary>
    ''' This last group has two fields, with no gd member.
    ''' </summary>
    Private yzkdz, yzpdz As Double

    Public Function GetCurrentDirectory() As String
        ' Returns the folder that holds the running assembly, taken from its Location as a plain
        ' path, rather than any process working directory.
        Dim dirPath = System.IO.Path.GetDirectoryName( _
         System.Reflection.Assembly.GetExecutingAssembly().Location)
        '参数检查
        If Microsoft.VisualBasic.Right(dirPath, 1) <> System.IO.Path.DirectorySeparatorChar Then
            dirPath += System.IO.Path.DirectorySeparatorChar
        End If
        Return dirPath
    End Function
End Module
