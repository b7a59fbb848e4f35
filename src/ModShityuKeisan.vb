''' <summary>
''' 支柱の荷重計算
''' </summary>
Public Module ModShityuKeisan
    '主索の設計値（CGS単位系）
    Private Const T As Double = 3000        '主索張力 作業時 [kgf]
    Private Const Tb As Double = 2000       '主索張力 暴風時（無負荷） [kgf]
    Private Const W As Double = 1.1         '主索単位重量 [kgf/m]
    Private Const D As Double = 0.018       '主索径 [m]
    Private Const P As Double = 900         '搬器と荷の重量（作業時に支柱上を通過） [kgf]
    Private Const C As Double = 1.2         '主索の抗力係数
    Private Const V As Double = 16          '作業時の風速 [m/s]
    Private Const Vb As Double = 55         '暴風時の風速 [m/s]
    Private Const KN As Double = 9.80665 / 1000 '[kgf]→[kN]

    ''' <summary>
    ''' 支柱の設計条件
    ''' </summary>
    Public Structure ShityuJoken
        Dim SNO As Double       '支柱番号
        Dim SS As Integer       '支柱種別 1:両端柱 2:中間柱
        Dim SSITA As Double     '水平角度 θ [°]
        Dim SSW As Double       '短径間側径間長 S1 [m]
        Dim SSO As Double       '長径間側径間長 S2 [m]
        Dim SHW As Double       '短径間側支持点高低差 h1 [m]（支柱より低いときプラス）
        Dim SHO As Double       '長径間側支持点高低差 h2 [m]（支柱より低いときプラス）
    End Structure

    ''' <summary>
    ''' 支柱の荷重
    ''' </summary>
    Public Structure ShityuKekka
        Dim SVS As Double       '垂直荷重 作業時 Vs
        Dim SVSB As Double      '垂直荷重 暴風時 Vsb
        Dim SHYSE As Double     '水平縦荷重 Hys（両端柱）
        Dim SHYSC As Double     '水平縦荷重 Hys（中間柱）
        Dim SHX As Double       '水平横荷重 作業時 Hx
        Dim SHXB As Double      '水平横荷重 暴風時 Hxb
    End Structure

    Public g_sShityuJoken As ShityuJoken
    Public g_sShityuKekkaSI As ShityuKekka      '[kN]
    Public g_sshityukekkaCGS As ShityuKekka     '[kgf]

    ''' <summary>
    ''' 支柱の荷重計算（SI単位系）
    ''' </summary>
    Public Sub ShityuKeisanSI()
        Dim kekka As ShityuKekka = Keisan()
        g_sShityuKekkaSI.SVS = kekka.SVS * KN
        g_sShityuKekkaSI.SVSB = kekka.SVSB * KN
        g_sShityuKekkaSI.SHYSE = kekka.SHYSE * KN
        g_sShityuKekkaSI.SHYSC = kekka.SHYSC * KN
        g_sShityuKekkaSI.SHX = kekka.SHX * KN
        g_sShityuKekkaSI.SHXB = kekka.SHXB * KN
    End Sub

    ''' <summary>
    ''' 支柱の荷重計算（CGS単位系）
    ''' </summary>
    Public Sub ShityuKeisanCGS()
        g_sshityukekkaCGS = Keisan()
    End Sub

    ''' <summary>
    ''' 設計条件から荷重を求める [kgf]
    ''' </summary>
    Private Function Keisan() As ShityuKekka
        Dim kekka As ShityuKekka
        With g_sShityuJoken
            'アンカー側の主索（両端柱）は直線
            Dim beta As Double = Math.Atan(.SHW / .SSW)
            Dim alpha1 As Double = Kakudo(.SSW, .SHW, T)
            Dim alpha2 As Double = Kakudo(.SSO, .SHO, T)
            Dim alpha1b As Double = Kakudo(.SSW, .SHW, Tb)
            Dim alpha2b As Double = Kakudo(.SSO, .SHO, Tb)
            Dim a1 As Double = If(.SS = 1, beta, alpha1)
            Dim a1b As Double = If(.SS = 1, beta, alpha1b)
            Dim sinSita As Double = Math.Sin(.SSITA / 2 * Math.PI / 180)
            Dim huuatu As Double = C * D * (.SSW + .SSO) / 2   '× 風圧 q(V)

            kekka.SVS = T * (Math.Sin(a1) + Math.Sin(alpha2)) + P
            kekka.SVSB = Tb * (Math.Sin(a1b) + Math.Sin(alpha2b))
            kekka.SHYSC = T * Math.Abs(Math.Cos(alpha1) - Math.Cos(alpha2))
            kekka.SHYSE = T * Math.Abs(Math.Cos(beta) - Math.Cos(alpha2))
            kekka.SHX = T * (Math.Cos(a1) + Math.Cos(alpha2)) * sinSita + huuatu * V * V / 16
            kekka.SHXB = Tb * (Math.Cos(a1b) + Math.Cos(alpha2b)) * sinSita + huuatu * Vb * Vb / 16
        End With
        Return kekka
    End Function

    ''' <summary>
    ''' 径間側の主索の傾斜角 [rad]（弦の勾配＋たわみ）
    ''' </summary>
    Private Function Kakudo(ByVal S As Double, ByVal h As Double, ByVal Tx As Double) As Double
        Return Math.Atan(h / S + W * S / (2 * Tx))
    End Function
End Module
