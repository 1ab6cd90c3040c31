' Stand-in for the DevExpress WinForms suite, which no registry here serves: only the types and
' members that MMain and the main window's designer call. The controls are plain Windows Forms
' controls and the components keep what the designer sets on them; skins draw nothing.

Namespace DevExpress.UserSkins
    Public Class BonusSkins
        Public Shared Sub Register()
        End Sub
    End Class
End Namespace

Namespace DevExpress.Skins
    Public Class SkinManager
        Public Shared Sub EnableFormSkins()
        End Sub

        Public Shared Sub EnableMdiFormSkins()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        Top
        Bottom
    End Enum

    Public Enum BarCanDockStyle
        Bottom
    End Enum

    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Bars As New List(Of Bar)
        Public ReadOnly DockControls As New List(Of BarDockControl)
        Public Form As Control
        Public MainMenu As Bar
        Public MaxItemId As Integer
        Public StatusBar As Bar

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' One empty method answers both BeginInit and EndInit, so the designer's paired calls do
        ''' nothing here; in DevExpress, the bar manager holds off laying out its bars until
        ''' EndInit.
        ''' </summary>
        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarOptions
        Public MultiLine, UseWholeRow, AllowQuickCustomization, DrawDragBorder As Boolean
    End Class

    Public Class Bar
        Public BarName, Text As String
        Public DockCol As Integer
        Public DockStyle As BarDockStyle
        Public CanDockStyle As BarCanDockStyle
        Public ReadOnly OptionsBar As New BarOptions
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize
        Public Manager As BarManager
        Public Name As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits Control
    End Class
End Namespace

Namespace DevExpress.XtraGrid
    ' A grid, so the stand-in is a DataGridView.
    Public Class GridControl
        Inherits DataGridView
        Public MainView As Views.Base.BaseView
        Public MenuManager As XtraBars.BarManager
        Public ReadOnly ViewCollection As New List(Of Views.Base.BaseView)
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
        Implements ISupportInitialize

        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits Base.BaseView
        Public GridControl As GridControl
        Public Name As String
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid
    Public Class VGridControl
        Inherits DataGridView
    End Class
End Namespace

Namespace DevExpress.XtraGauges.Win
    Public Class GaugeControl
        Inherits Control
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Class FlyoutPanel
        Inherits Panel
        Implements ISupportInitialize

        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class FlyoutPanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public FlyoutPanel As FlyoutPanel

        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.VisualEffects
    Public Class AdornerUIManager
        Inherits Component
        Implements ISupportInitialize
        Public Owner As Control

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Init() Implements ISupportInitialize.BeginInit, ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.Utils.Taskbar
    Public Class TaskbarAssistant
        Inherits Component
        Public ParentControl As Control
    End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits Component
        Public ClosingDelay As Integer

        ''' <summary>
        ''' Every argument is ignored here, so no wait form is made or shown and ClosingDelay is
        ''' only stored; the DevExpress manager binds itself to parentForm and shows a form of
        ''' waitFormType, fading it in and out as the two flags ask.
        ''' </summary>
        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    Public Class WaitForm
        Inherits Form
    End Class
End Namespace
