Partial Public Class FXGoldNote
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Dim helpfilename As String = "FXGoldNote.html"
    ''' <summary>
    ''' StartupPath keeps the files beside the program whatever the working directory.
    ''' </summary>
    Dim positionnpath As String = System.Windows.Forms.Application.StartupPath & "\position.txt"
    Dim hashtable As New System.Collections.Specialized.StringDictionary
    Dim sabukouza1path As String = System.Windows.Forms.Application.StartupPath & "\subfx1account.txt"
    Dim sabukouza2path As String = System.Windows.Forms.Application.StartupPath & "\subfx2account.txt"
    Dim sabukouza3path As String = System.Windows.Forms.Application.StartupPath & "\subfx3account.txt"
    Dim sabukouza4path As String = System.Windows.Forms.Application.StartupPath & "\subfx4account.txt"
    Dim goldenpath As String = System.Windows.Forms.Application.StartupPath & "\mainfxaccount.txt"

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
