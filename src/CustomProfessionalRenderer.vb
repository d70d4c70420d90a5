' Supplies tool-strip gradient colours by overriding five ProfessionalColorTable properties, so
' every other colour keeps the base table's default. The menu gradient takes its colours from
' 共通モジュール values, while the panel gradient uses fixed colours.
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' プロフェッショナルカラーの配色
''' </summary>
Public Class CustomProfessionalRenderer
    Inherits ProfessionalColorTable

    ''' <summary>
    ''' メニューの背景色（開始色）
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripGradientBegin() As Color
        Get
            ' Begin and end both return モジュ基本色, so the gradient runs from it to モジュ基本色薄 in the
            ' middle and back again.
            Return 共通モジュール.モジュ基本色
        End Get
    End Property

    ''' <summary>
    ''' メニューの背景色（中間色）
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripGradientMiddle() As Color
        Get
            Return 共通モジュール.モジュ基本色薄
        End Get
    End Property


    ''' <summary>
    ''' メニューの背景色（終端色）
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripGradientEnd() As Color
        Get
            Return 共通モジュール.モジュ基本色
        End Get
    End Property

    ''' <summary>
    ''' ツールバーの背景色（開始色）
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripPanelGradientBegin() As Color
        Get
            ' The panel gradient is fixed from gold to ivory and does not depend on 共通モジュール.
            Return Color.Gold
        End Get
    End Property

    ''' <summary>
    ''' ツールバーの背景色（終端色）
    ''' </summary>
    Public Overrides ReadOnly Property ToolStripPanelGradientEnd() As Color
        Get
            Return Color.Ivory
        End Get
    End Property

End Class
