' Declares a Windows Forms window's state and controls: two matching groups of twelve text boxes
' (SecText1_0 to SecText1_11 and SecText2_0 to SecText2_11), their labels, three display positions
' with gaps, a stopwatch with a coefficient and a millisecond count, and two file names. The
' constructor must build the controls through InitializeComponent before they are used. Dispose
' frees the designer's component container before the base form disposes itself.
Imports System.Media
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FSXForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The three display positions and two gaps all start at 0.0, so any arithmetic on them before
    ''' they are assigned works from zero.
    ''' </summary>
    Dim displayPos0 As Double = 0.0
    Dim displayPos1 As Double = 0.0

    Dim gap1 As Double = 0.0    'between dispPos1 and 2

    Dim displayPos2 As Double = 0.0
    Dim gap2 As Double = 0.0

    ''' <summary>
    ''' Starts at 1.0, unlike the other numeric fields, which start at zero.
    ''' </summary>
    Dim stopWatchKeisu As Double = 1.0
    Dim millisec As Long = 0
    ''' <summary>
    ''' The stopwatch is created stopped, so its elapsed time reads zero until Start is called.
    ''' </summary>
    Dim stopWatch As New System.Diagnostics.Stopwatch()

    ''' <summary>
    ''' The file names start as empty strings rather than Nothing, so string members can be called
    ''' on them before they are set.
    ''' </summary>
    Dim filename1 As String = ""
    Dim filename2 As String = ""

    ''' <summary>
    ''' InitializeComponent assigns every WithEvents control field, and until it runs those fields
    ''' are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs MyBase.Dispose even if disposing the container throws, so the
        ' form's own resources are still released.
        Try
            ' When disposing is False, the call comes from finalization, and the managed container
            ' is left alone; a container that was never created is skipped.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers attach to these controls through Handles clauses. Each group pairs
    ''' twelve text boxes numbered from 0 with twelve labels numbered from 1, so SecText1_0 lines up
    ''' with Label1_1.
    ''' </summary>
    Friend WithEvents SecText2_11 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_11 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_10 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_9 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_8 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_7 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_10 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_9 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_8 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_7 As System.Windows.Forms.TextBox
    Friend WithEvents Label2_6 As System.Windows.Forms.Label
    Friend WithEvents Label2_5 As System.Windows.Forms.Label
    Friend WithEvents Label2_4 As System.Windows.Forms.Label
    Friend WithEvents Label2_3 As System.Windows.Forms.Label
    Friend WithEvents Label2_2 As System.Windows.Forms.Label
    Friend WithEvents Label2_1 As System.Windows.Forms.Label
    Friend WithEvents Label1_6 As System.Windows.Forms.Label
    Friend WithEvents Label1_5 As System.Windows.Forms.Label
    Friend WithEvents Label1_4 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents Label1_3 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents SecText2_6 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_5 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_4 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_3 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_2 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_1 As System.Windows.Forms.TextBox
    Friend WithEvents SecText2_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents SecText1_6 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SecText1_5 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_4 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_3 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_2 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_1 As System.Windows.Forms.TextBox
    Friend WithEvents SecText1_0 As System.Windows.Forms.TextBox
    Friend WithEvents Label2_12 As System.Windows.Forms.Label
    Friend WithEvents Label2_11 As System.Windows.Forms.Label
    Friend WithEvents Label2_10 As System.Windows.Forms.Label
    Friend WithEvents Label2_9 As System.Windows.Forms.Label
    Friend WithEvents Label2_8 As System.Windows.Forms.Label
    Friend WithEvents Label2_7 As System.Windows.Forms.Label
    Friend WithEvents Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Label1_11 As System.Windows.Forms.Label
    Friend WithEvents Label1_10 As System.Windows.Forms.Label
    Friend WithEvents Label1_7 As System.Windows.Forms.Label
    Friend WithEvents Label1_9 As System.Windows.Forms.Label
    Friend WithEvents Label1_8 As System.Windows.Forms.Label

End Class
