Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Holds only a file name with no directory part, unlike the StartupPath-based paths declared
    ''' around it.
    ''' </summary>
    Dim helpfilename As String = "FXGoldNote.html"
    ''' <summary>
    ''' StartupPath keeps the files beside the program whatever the working directory.
    ''' </summary>
    Dim positionpath As String = System.Windows.Forms.Application.StartupPath & "\position.txt"
    ''' <summary>
    ''' StringDictionary stores its keys in lower case, so lookups by key ignore case.
    ''' </summary>
    Dim hashtable As New System.Collections.Specialized.StringDictionary
    ''' <summary>
    ''' The four sub-account files and the main account file use fixed names beside the executable,
    ''' built once when the form is constructed.
    ''' </summary>
    Dim sabukouza1path As String = System.Windows.Forms.Application.StartupPath & "\subfx1account.txt"
    Dim sabukouza2path As String = System.Windows.Forms.Application.StartupPath & "\subfx2account.txt"
    Dim sabukouza3path As String = System.Windows.Forms.Application.StartupPath & "\subfx3account.txt"
    Dim sabukouza4path As String = System.Windows.Forms.Application.StartupPath & "\subfx4account.txt"
    Dim goldenpath As String = System.Windows.Forms.Application.StartupPath & "\mainfxaccount.txt"
    ''' <summary>
    ''' Unlike the other paths, this one has no initializer and stays Nothing until something
    ''' assigns it.
    ''' </summary>
    Dim mainpath As String

    '入力中のポジション
    Dim position As Double
    Dim currency As Integer
    Dim nehaba As Integer
    Dim honsuu As Integer

    '通貨ペアごとのポジション（１番から使用）
    Dim usdjpycount As Integer
    ''' <summary>
    ''' Declared with upper bound 1000, each A array has 1001 slots. With slot 0 unused, as the note
    ''' above says, one pair holds at most 1000 positions, and the matching B array uses the same
    ''' index.
    ''' </summary>
    Dim usdjpyA(1000) As Double
    Dim usdjpyB(1000) As Integer
    Dim audjpycount As Integer
    Dim audjpyA(1000) As Double
    Dim audjpyB(1000) As Integer
    Dim eurjpycount As Integer
    Dim eurjpyA(1000) As Double
    Dim eurjpyB(1000) As Integer
    Dim nzdjpycount As Integer
    Dim nzdjpyA(1000) As Double
    Dim nzdjpyB(1000) As Integer
    Dim gbpjpycount As Integer
    Dim gbpjpyA(1000) As Double
    Dim gbpjpyB(1000) As Integer
    Dim cadjpycount As Integer
    Dim cadjpyA(1000) As Double
    Dim cadjpyB(1000) As Integer
    Dim zarjpycount As Integer
    Dim zarjpyA(1000) As Double
    Dim zarjpyB(1000) As Integer

    'スワップ・約定・レート
    Dim usdjpyswap As Integer
    Dim usdjpyyakutei As Integer
    ''' <summary>
    ''' Rates are Single while the calculation fields below are Double, so a rate stored here keeps
    ''' only about seven significant digits.
    ''' </summary>
    Dim usdjpyRate As Single
    Dim audjpyswap As Integer
    Dim audjpyyakutei As Integer
    Dim audjpyRate As Single
    Dim eurjpyswap As Integer
    Dim eurjpyyakutei As Integer
    Dim eurjpyRate As Single
    Dim nzdjpyswap As Integer
    Dim nzdjpyyakutei As Integer
    Dim nzdjpyRate As Single
    Dim gbpjpyswap As Integer
    Dim gbpjpyyakutei As Integer
    Dim gbpjpyRate As Single
    Dim cadjpyswap As Integer
    Dim cadjpyyakutei As Integer
    Dim cadjpyRate As Single
    Dim zarjpyswap As Integer
    Dim zarjpyyakutei As Integer
    Dim zarjpyRate As Single

    '資金と耐性診断の設定
    Dim stage1money As Integer
    Dim stage2money As Integer
    Dim stage3money As Integer
    ''' <summary>
    ''' Double, unlike the three Integer stage amounts, so it can hold values beyond the Integer
    ''' range.
    ''' </summary>
    Dim stageallmoney As Double
    Dim hasanhyouji As Integer
    Dim kikenhyouji As Integer

    '計算用
    Dim usdjpyryou As Double
    Dim usdjpykaine As Double
    Dim audjpyryou As Double
    Dim audjpykaine As Double
    Dim eurjpyryou As Double
    Dim eurjpykaine As Double
    Dim nzdjpyryou As Double
    Dim nzdjpykaine As Double
    Dim gbpjpyryou As Double
    Dim gbpjpykaine As Double
    Dim cadjpyryou As Double
    Dim cadjpykaine As Double
    Dim zarjpyryou As Double
    Dim zarjpykaine As Double
    Dim goukeituukaryou As Double
    Dim jpykansan As Double
    Dim jpykansanYASUNE As Double
    Dim hasan As Double
    Dim suuti As Double
    Dim swapall As Double

    '作業用
    Dim tempA As Double
    Dim tempB As Integer
    Dim deleteindex As Integer
    Dim selectindex As Integer
    Dim positionstr As String
    Dim posidata As String
    ''' <summary>
    ''' These work arrays have the same bounds as the per-pair arrays, so a full pair's contents fit
    ''' here.
    ''' </summary>
    Dim testA(1000) As Double
    Dim testB(1000) As Integer
    Dim testcount As Integer
    Dim hyoujiyesno As String

    '口座ファイルの読み込み（１行ごと、１番から使用）
    Dim linecount As Integer
    ''' <summary>
    ''' Upper bound 7026 gives 7027 slots. With slot 0 unused, at most 7026 lines of an account file
    ''' fit, and any index above 7026 raises IndexOutOfRangeException.
    ''' </summary>
    Dim goldendata1(7026) As String
    Dim goldendata2(7026) As String

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so it must run before any code that touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally runs the base Dispose even if disposing the components throws.
        Try
            ' Components are freed only on an explicit Dispose, not from a finalizer; the field
            ' may be Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
