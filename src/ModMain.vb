''' <summary>
''' プログラムの開始と、各画面で共通のデータ
''' </summary>
Public Module ModMain
    ''' <summary>
    ''' 索道のデータ（テーブル「索道名」など）
    ''' </summary>
    Public DS As DataSet
    ''' <summary>
    ''' メインメニュー
    ''' </summary>
    Public FrmMenu1 As FrmMenu

    ''' <summary>
    ''' 計算の種類（値は印刷する帳票の番号）
    ''' </summary>
    Public Enum calcType
        SHITU = 2   '支柱の荷重計算
    End Enum

    '計算が終了したか（一括印刷の対象）
    Private m_calcFin As New Dictionary(Of calcType, Boolean)

    Public Sub Main()
        Application.EnableVisualStyles()
        LoadData()
        FrmMenu1 = New FrmMenu
        Application.Run(FrmMenu1)
    End Sub

    ''' <summary>
    ''' 索道のデータを実行ファイルと同じフォルダのデータファイルから読み込む
    ''' </summary>
    Public Sub LoadData()
        DS = New DataSet
        DS.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SakudoData.xml"))
    End Sub

    ''' <summary>
    ''' 計算が終了したかを記録する
    ''' </summary>
    Public Sub PINF_setCalcFin(ByVal type As calcType, ByVal fin As Boolean)
        m_calcFin(type) = fin
    End Sub

    ''' <summary>
    ''' 計算が終了しているか
    ''' </summary>
    Public Function PINF_getCalcFin(ByVal type As calcType) As Boolean
        Return m_calcFin.ContainsKey(type) AndAlso m_calcFin(type)
    End Function
End Module
