Option Explicit On
Imports System.Text.Encoding

''' <summary>
''' Forms share this state; g_Tani stays 0 (Kgf) unless set.
''' </summary>
Module modHeader

    '表示するファイル名設定用
    Public g_FileName As String

    '荷重単位選択用 0:Kgf, 1:N
    Public g_Tani As Integer


End Module
