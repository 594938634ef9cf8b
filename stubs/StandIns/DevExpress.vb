' Stand-in for the DevExpress controls (XtraTab, XtraEditors.ProgressBarControl, Utils), which no
' package registry here serves: thin subclasses of TabControl, TabPage and ProgressBar with only the
' members Form1 uses.
Imports System.ComponentModel

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    Public Enum ToolTipIconType
        None
    End Enum
End Namespace

Namespace DevExpress.LookAndFeel
    Public Class UserLookAndFeel
        Public Property SkinName As String
        Public Property UseDefaultLookAndFeel As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
    End Enum

    Public Enum TabOrientation
        Horizontal
    End Enum

    ''' <summary>
    ''' In this stub the event args carry no pages, unlike DevExpress, whose TabPageChangedEventArgs
    ''' gives the previous and the new page.
    ''' </summary>
    Public Class TabPageChangedEventArgs
        Inherits EventArgs
    End Class

    Public Class PageAppearance
        Public Property BackColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
    End Class

    Public Class XtraTabPageAppearance
        Public ReadOnly Property PageClient As New PageAppearance
    End Class

    Public Class XtraTabPage
        Inherits TabPage
        Public Property Image As Image
        Public Property TooltipIconType As Utils.ToolTipIconType
        Public ReadOnly Property Appearance As New XtraTabPageAppearance

        ''' <summary>A disabled page cannot be selected and its controls are disabled.</summary>
        Private storedPageEnabled As Boolean = True
        Public Property PageEnabled As Boolean
            Get
                Return storedPageEnabled
            End Get
            Set(ByVal value As Boolean)
                storedPageEnabled = value
                Enabled = value
            End Set
        End Property
    End Class

    Public Class XtraTabPageCollection
        Private ReadOnly pages As TabControl.TabPageCollection

        Public Sub New(ByVal pages As TabControl.TabPageCollection)
            Me.pages = pages
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Integer) As XtraTabPage
            Get
                Return CType(pages(index), XtraTabPage)
            End Get
        End Property

        Public Sub AddRange(ByVal newPages As XtraTabPage())
            pages.AddRange(newPages)
        End Sub
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        ''' <summary>
        ''' In this stub HeaderAutoFill only stores its value and has no effect, unlike DevExpress,
        ''' where it stretches the tab headers to fill the control's width.
        ''' </summary>
        Public Property HeaderAutoFill As Utils.DefaultBoolean
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Shadows Property MultiLine As Utils.DefaultBoolean
        Public Property PaintStyleName As String
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        Public Event SelectedPageChanged(ByVal sender As Object, ByVal e As TabPageChangedEventArgs)

        Public Sub New()
            ' The pages have images and no text: a fixed width keeps every tab wide enough to click.
            SizeMode = TabSizeMode.Fixed
            ItemSize = New Size(130, 20)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection
            Get
                Return New XtraTabPageCollection(MyBase.TabPages)
            End Get
        End Property

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return CType(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Protected Overrides Sub OnSelecting(ByVal e As TabControlCancelEventArgs)
            Dim page As XtraTabPage = TryCast(e.TabPage, XtraTabPage)
            If page IsNot Nothing AndAlso Not page.PageEnabled Then e.Cancel = True
            MyBase.OnSelecting(e)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedPageChanged(Me, New TabPageChangedEventArgs())
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    Public Class ProgressBarProperties
        Implements ISupportInitialize
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>EditValue and Text are both the bar's position.</summary>
    Public Class ProgressBarControl
        Inherits ProgressBar
        Public ReadOnly Property Properties As New ProgressBarProperties

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(ByVal value As Object)
                Me.Value = CInt(value)
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return Value.ToString()
            End Get
            Set(ByVal value As String)
                Me.Value = CInt(value)
            End Set
        End Property
    End Class

End Namespace
