' Holds the main window's shared state and its designer plumbing. A CAO engine is created with the
' form, while the workspace and controller references stay empty until assigned. The constructor
' runs InitializeComponent, and after that the grid column fields can be used. Dispose first frees
' the designer's component container and then always hands off to the base form.
Imports ORiN2.interop

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "変数宣言"

    ''' <summary>
    ''' VB runs field initializers right after MyBase.New, so the engine already exists before
    ''' InitializeComponent runs and lasts as long as the form.
    ''' </summary>
    Public CaoEng As CAO.CaoEngine = New CAO.CaoEngineClass
    ''' <summary>
    ''' Starts as Nothing, like CaoCtrl below, so any call through either one must come after it has
    ''' been assigned.
    ''' </summary>
    Public CaoWs As CAO.CaoWorkspace
    Public CaoCtrl As CAO.CaoController

#End Region


#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' InitializeComponent must run before any control field is touched, because it creates those
    ''' controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Grid column objects set up by InitializeComponent; WithEvents lets handlers bind to them
    ''' through Handles clauses.
    ''' </summary>
    Friend WithEvents PosX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosRX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosRY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PosRZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FIG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Trigger As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SpdRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Path As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtJ7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtJ8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaAngle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaJ7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaJ8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IONo As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Numbered names are the designer's defaults and are kept as generated.
    ''' </summary>
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaFIG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaJ7W As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AreaJ8W As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeZ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeAngle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeJ7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeJ8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IO_No As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' Makes the debugger step over this method instead of into it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if disposing the components
        ' throws.
        Try
            ' When disposing is False, the call comes from the finalizer, so managed objects are
            ' left alone.
            If disposing Then
                ' The container is only created when the designer adds components that need it, so
                ' it can be Nothing.
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
