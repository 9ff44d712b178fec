' Declares the main window of a game built around two cube objects, with its labels, buttons, menu
' items, timer and tooltip, and supplies the process entry point. Main creates the form and hands
' it to Application.Run, whose message loop then drives every control through events. The form
' also owns a flag for whether a game is running and one instance each of RubiksCube.RubiksCube3
' and RubiksCube.RubiksCube2. The cube field initializers run right after MyBase.New and before
' InitializeComponent builds the controls, so both cubes exist before any control event can fire.
' Option Strict Off lets implicit narrowing conversions and late binding compile, while Option
' Explicit On still forces every variable to be declared.
Option Strict Off
Option Explicit On
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "


    ''' <summary>
    ''' Labels whose names end in 2 form one group and those ending in 3 another, parallel to the
    ''' Cube2 and Cube3 fields below; WithEvents lets methods attach to their events with Handles
    ''' clauses, and assigning a new control to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents lblTopRightFront2 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftFront2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightRight2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftRight2 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightRight2 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftRight2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightBack2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftBack2 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightBack2 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftBack2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightUnder2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftUnder2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftFront2 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightUnder2 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftUnder2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightTop2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftTop2 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightTop2 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftTop2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being WithEvents, this menu item raises Click to any method in the class declared with
    ''' Handles mniDifficulty.Click, and the same holds for each mni field below.
    ''' </summary>
    Friend WithEvents mniDifficulty As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Buttons with suffix 3 sit alongside the 3-suffixed labels; each is its own field, so a
    ''' button added to the form needs its own WithEvents declaration here before a Handles clause
    ''' can name it.
    ''' </summary>
    Friend WithEvents btnDownRight3 As System.Windows.Forms.Button
    Friend WithEvents btnDownCenter3 As System.Windows.Forms.Button
    Friend WithEvents btnDownLeft3 As System.Windows.Forms.Button
    Friend WithEvents btnRightUnder3 As System.Windows.Forms.Button
    Friend WithEvents btnRightCenter3 As System.Windows.Forms.Button
    Friend WithEvents lblUnderRightFront2 As System.Windows.Forms.Label
    Friend WithEvents btnRightTop3 As System.Windows.Forms.Button
    Friend WithEvents btnUpRight3 As System.Windows.Forms.Button
    Friend WithEvents lblCenterLeftTop3 As System.Windows.Forms.Label
    Friend WithEvents btnUpCenter3 As System.Windows.Forms.Button
    Friend WithEvents btnUpLeft3 As System.Windows.Forms.Button
    Friend WithEvents btnLeftUnder3 As System.Windows.Forms.Button
    Friend WithEvents btnLeftCenter3 As System.Windows.Forms.Button
    Friend WithEvents btnLeftTop3 As System.Windows.Forms.Button
    Friend WithEvents lblTopRightTop3 As System.Windows.Forms.Label
    Friend WithEvents lblTopCenterTop3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftTop3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftLeft2 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightTop3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightRight3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderCenterRight3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftTop3 As System.Windows.Forms.Label
    Friend WithEvents btnRightCube3 As System.Windows.Forms.Button
    Friend WithEvents lblUnderLeftRight3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderCenterTop3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightTop3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightRight3 As System.Windows.Forms.Label
    Friend WithEvents lblTopCenterUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightLeft2 As System.Windows.Forms.Label
    Friend WithEvents lblCenterLeftUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterCenterRight3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterCenterUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterLeftRight3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderCenterUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightUnder3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftMain2 As System.Windows.Forms.Label
    Friend WithEvents btnDownCube3 As System.Windows.Forms.Button
    Friend WithEvents lblTopRightRight3 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightMain2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftMain2 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightMain2 As System.Windows.Forms.Label
    Friend WithEvents lblTopCenterRight3 As System.Windows.Forms.Label
    Friend WithEvents btnLeftTop2 As System.Windows.Forms.Button
    Friend WithEvents lblUnderLeftLeft2 As System.Windows.Forms.Label
    Friend WithEvents btnLeftUnder2 As System.Windows.Forms.Button
    Friend WithEvents btnUpLeft2 As System.Windows.Forms.Button
    Friend WithEvents lblTopLeftRight3 As System.Windows.Forms.Label
    Friend WithEvents btnUpRight2 As System.Windows.Forms.Button
    Friend WithEvents btnRightTop2 As System.Windows.Forms.Button
    Friend WithEvents btnRightUnder2 As System.Windows.Forms.Button
    Friend WithEvents btnUpCube3 As System.Windows.Forms.Button
    Friend WithEvents lblUnderRightLeft3 As System.Windows.Forms.Label
    Friend WithEvents btnDownLeft2 As System.Windows.Forms.Button
    Friend WithEvents btnDownRight2 As System.Windows.Forms.Button
    Friend WithEvents btnLeftCube2 As System.Windows.Forms.Button
    Friend WithEvents lblUnderCenterLeft3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightLeft2 As System.Windows.Forms.Label
    Friend WithEvents btnUpCube2 As System.Windows.Forms.Button
    Friend WithEvents btnDownCube2 As System.Windows.Forms.Button
    Friend WithEvents lblUnderLeftLeft3 As System.Windows.Forms.Label
    Friend WithEvents btnRightCube2 As System.Windows.Forms.Button
    Friend WithEvents mniSize2 As System.Windows.Forms.MenuItem
    Friend WithEvents mniSize3 As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterRightLeft3 As System.Windows.Forms.Label
    Friend WithEvents btnLeftCube3 As System.Windows.Forms.Button
    Friend WithEvents mniGameQuit As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterCenterLeft3 As System.Windows.Forms.Label
    Friend WithEvents mniHighScore As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterLeftLeft3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftBack3 As System.Windows.Forms.Label
    Friend WithEvents mniNewGame As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopRightLeft3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The field is named Timer, the same as the System.Windows.Forms.Timer type, so code in this
    ''' class that means the type must qualify it as this declaration does; its Tick event runs on
    ''' the UI thread, so handlers can update the labels directly.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents mniColorChange As System.Windows.Forms.MenuItem
    Friend WithEvents mniConfig As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopCenterLeft3 As System.Windows.Forms.Label
    Friend WithEvents lblShoumenkara As System.Windows.Forms.Label
    Friend WithEvents lblUsirokara As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightMain3 As System.Windows.Forms.Label
    Friend WithEvents lblSitakara As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftLeft3 As System.Windows.Forms.Label
    Friend WithEvents lblMigikara As System.Windows.Forms.Label
    Friend WithEvents lblTopCenterBack3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightFront3 As System.Windows.Forms.Label
    Friend WithEvents lblHidarikara As System.Windows.Forms.Label
    Friend WithEvents lblUekara As System.Windows.Forms.Label
    ''' <summary>
    ''' Button and menu item pairs with matching names, such as btnViewClose and mniViewClose or
    ''' btnCubeView and mniCubeView, are separate controls, so each needs its own Handles entry or
    ''' AddHandler call if both should trigger the same action.
    ''' </summary>
    Friend WithEvents btnViewClose As System.Windows.Forms.Button
    Friend WithEvents lblUnderCenterFront3 As System.Windows.Forms.Label
    Friend WithEvents mniViewClose As System.Windows.Forms.MenuItem
    Friend WithEvents mniCubeView As System.Windows.Forms.MenuItem
    Friend WithEvents lblUnderLeftFront3 As System.Windows.Forms.Label
    Friend WithEvents btnCubeView As System.Windows.Forms.Button
    Friend WithEvents lblUnderCenterMain3 As System.Windows.Forms.Label
    Friend WithEvents mniVersionInfo As System.Windows.Forms.MenuItem
    Friend WithEvents mniHowTo As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopRightBack3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightFront3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterCenterTop3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterCenterFront3 As System.Windows.Forms.Label
    ''' <summary>
    ''' MainMenu is the older menu bar type; it is attached through the form's Menu property rather
    ''' than added to the Controls collection.
    ''' </summary>
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents mniHelp As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterLeftFront3 As System.Windows.Forms.Label
    Friend WithEvents mniEnd As System.Windows.Forms.MenuItem
    Friend WithEvents mniGame As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopRightFront3 As System.Windows.Forms.Label
    ''' <summary>
    ''' A single ToolTip component can serve every control, with a tip set per control through
    ''' SetToolTip; as a Component it is released by the components container when it was created
    ''' with that container.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents lblUnderLeftMain3 As System.Windows.Forms.Label
    Friend WithEvents mniPartition3 As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterLeftBack3 As System.Windows.Forms.Label
    Friend WithEvents mniPartition2 As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopCenterFront3 As System.Windows.Forms.Label
    Friend WithEvents mniPartition4 As System.Windows.Forms.MenuItem
    Friend WithEvents lblTopLeftFront3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightMain3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterCenterMain3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterLeftMain3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderRightBack3 As System.Windows.Forms.Label
    Friend WithEvents lblTopRightMain3 As System.Windows.Forms.Label
    Friend WithEvents lblTopCenterMain3 As System.Windows.Forms.Label
    Friend WithEvents lblTopLeftMain3 As System.Windows.Forms.Label
    Friend WithEvents mniPartition1 As System.Windows.Forms.MenuItem
    Friend WithEvents lblCenterCenterBack3 As System.Windows.Forms.Label
    Friend WithEvents lblCenterRightBack3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderLeftBack3 As System.Windows.Forms.Label
    Friend WithEvents lblUnderCenterBack3 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナでの使用法は、コードの編集にコマンドを使用します。
    'Windows フォーム デザイナで変更できます。
    '


    Dim components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Windows Forms needs its UI thread to be a single-threaded apartment; without STAThread,
    ''' clipboard, drag-and-drop and common dialogs can fail.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows the form and blocks in the message loop until this form closes,
        ' and only then does Main return.
        Application.Run(New frmMain)
    End Sub

    ''' <summary>
    ''' VB runs the class field initializers right after MyBase.New, so Cube3 and Cube2 are created
    ''' before InitializeComponent runs, and the cubes are ready before any control exists.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Overloads Overrides replaces Form.Dispose(Boolean); disposing is True for an explicit
    ''' Dispose or Close and False when called from the finalizer, in which case other managed
    ''' objects must not be touched.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing = True Then
            ' components is Nothing until something assigns it, so the check avoids a
            ' NullReferenceException when no container was ever created.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs whether or not disposing is True, letting Form release its own
        ' resources in both paths.
        MyBase.Dispose(disposing)
    End Sub
#End Region

#Region "  メンバー変数  "

#Region "パブリック"
#End Region

#Region "プライベート"

    'ゲームが進行中なのかを示すフラグです。
    Private mblnPlayingGame As Boolean

    '------------------------------------------------------
    'キューブクラスのインスタンス

    Dim Cube3 As New RubiksCube.RubiksCube3    '3*3のキューブ
    ''' <summary>
    ''' Both cubes are built eagerly by field initializers, so each form holds one of each for its
    ''' whole lifetime; Dim at class level makes them Private, like mblnPlayingGame, which starts as
    ''' False until code sets it.
    ''' </summary>
    Dim Cube2 As New RubiksCube.RubiksCube2    '2*2のキューブ

#End Region

#End Region

#Region " 共通関数呼び出し "


#End Region

End Class
