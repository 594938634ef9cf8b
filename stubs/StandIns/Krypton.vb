' Stand-in for ComponentFactory.Krypton.Toolkit, which no package registry here serves. Each control is
' a thin subclass of the Windows Forms control it stands for, with only the members Form1 uses.
' StateCommon.Back.Color1 is shown as the control's back colour; the rest of the palette only keeps
' what is set.
Imports System.ComponentModel

Namespace ComponentFactory.Krypton.Toolkit

    <Flags()> Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum LabelStyle
        BoldPanel
        MiniBold
        TitlePanel
    End Enum

    Public Enum PaletteColorStyle
        OneNote
        RoundedShallow
        Solid
    End Enum

    Public Enum PaletteBorderStyle
        GroupToolbarContainer
        HeaderSecondary
        HeaderCustom2
    End Enum

    Public Enum PaletteBackStyle
        GroupToolbarContainer
        ButtonForm
        GroupCustom1
        ButtonNavigator
    End Enum

    Public Enum PaletteImageStyle
        TileFlipY
        TileFlipXY
    End Enum

    Public Enum PaletteRectangleAlign
        Control
    End Enum

    Public Enum PaletteTrackBarSize
        Small
    End Enum

    Public Enum PaletteMode
        Office2010Blue
    End Enum

    Public Class PaletteBack
        Private ReadOnly owner As Control
        Private storedColor1 As Color

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        ''' <summary>
        ''' Only a PaletteBack built with an owner shows its colour. Every PaletteState made with
        ''' Nothing, including those of labels, buttons, panels and the palette, just keeps the
        ''' value. In Krypton, these colours are drawn.
        ''' </summary>
        Public Property Color1 As Color
            Get
                Return storedColor1
            End Get
            Set(ByVal value As Color)
                storedColor1 = value
                If owner IsNot Nothing Then owner.BackColor = value
            End Set
        End Property

        Public Property Color2 As Color
        Public Property ColorStyle As PaletteColorStyle
        Public Property Image As Image
        Public Property ImageAlign As PaletteRectangleAlign
        Public Property ImageStyle As PaletteImageStyle
    End Class

    Public Class PaletteBorder
        Public Property DrawBorders As PaletteDrawBorders
        Public Property Rounding As Integer
        Public Property Color1 As Color
        Public Property Color2 As Color
    End Class

    Public Class PaletteText
        Public Property Color1 As Color
        Public Property Font As Font
    End Class

    Public Class PaletteState
        Public ReadOnly Property Back As PaletteBack
        Public ReadOnly Property Border As New PaletteBorder
        Public ReadOnly Property ShortText As New PaletteText
        Public Property Color1 As Color
        Public Property Image As Image
        Public Property ImageStyle As PaletteImageStyle

        Public Sub New(ByVal owner As Control)
            Back = New PaletteBack(owner)
        End Sub

        Private storedHeader As PaletteState
        ''' <summary>
        ''' Header and Content are created on first use with no owner, so their colours are kept but
        ''' never drawn, unlike Krypton.
        ''' </summary>
        Public ReadOnly Property Header As PaletteState
            Get
                If storedHeader Is Nothing Then storedHeader = New PaletteState(Nothing)
                Return storedHeader
            End Get
        End Property

        Private storedContent As PaletteState
        Public ReadOnly Property Content As PaletteState
            Get
                If storedContent Is Nothing Then storedContent = New PaletteState(Nothing)
                Return storedContent
            End Get
        End Property
    End Class

    ''' <summary>The Values.Text of a Krypton control is the control's own Text.</summary>
    Public Class ContentValues
        Private ReadOnly owner As Control

        Public Sub New(ByVal owner As Control)
            Me.owner = owner
        End Sub

        Public Property Text As String
            Get
                Return owner.Text
            End Get
            Set(ByVal value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The form keeps the designer's layout as drawn: Mono's default font is wider than the one the
    ''' layout was made with, and scaling to it stretches the anchored controls past the fixed window.
    ''' </summary>
    Public Class KryptonForm
        Inherits Form
        ''' <summary>
        ''' StateInactive is never applied in this stub; in Krypton it styles the form's chrome
        ''' while the form is inactive.
        ''' </summary>
        Public ReadOnly Property StateInactive As New PaletteState(Nothing)

        Protected Overrides Sub ScaleControl(ByVal factor As SizeF, ByVal specified As BoundsSpecified)
        End Sub

        Protected Overrides ReadOnly Property ScaleChildren As Boolean
            Get
                Return False
            End Get
        End Property
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property StateCommon As New PaletteState(Nothing)

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' A group is a panel that holds its controls in an inner Panel of its own size. The inner
    ''' panel is sized at once, not by docking, so that the anchored controls it holds measure their
    ''' distances against its final size when the designer resumes its layout.
    ''' </summary>
    Public Class KryptonGroup
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Panel As New Panel
        Public ReadOnly Property StateCommon As PaletteState
        Public Property GroupBackStyle As PaletteBackStyle
        Public Property GroupBorderStyle As PaletteBorderStyle

        Public Sub New()
            StateCommon = New PaletteState(Me)
            BorderStyle = Windows.Forms.BorderStyle.FixedSingle
            Controls.Add(Panel)
        End Sub

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            Panel.Size = ClientSize
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonLabel
        Inherits Label
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As New PaletteState(Nothing)
        Public ReadOnly Property StateDisabled As New PaletteState(Nothing)
        Private storedStyle As LabelStyle

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub

        ''' <summary>
        ''' Any style makes the font bold in this stub, and repeated sets keep the size. In Krypton,
        ''' each style picks its own palette look, and TitlePanel is larger.
        ''' </summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return storedStyle
            End Get
            Set(ByVal value As LabelStyle)
                storedStyle = value
                Font = New Font(Font, FontStyle.Bold)
            End Set
        End Property
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            AutoSize = True
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Public ReadOnly Property Values As ContentValues
        Public ReadOnly Property StateCommon As New PaletteState(Nothing)

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonCheckButton
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
            Appearance = Windows.Forms.Appearance.Button
            TextAlign = ContentAlignment.MiddleCenter
        End Sub
    End Class

    Public Class KryptonCheckBox
        Inherits CheckBox
        Public ReadOnly Property Values As ContentValues

        Public Sub New()
            Values = New ContentValues(Me)
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
    End Class

    Public Class KryptonMaskedTextBox
        Inherits MaskedTextBox
    End Class

    Public Class KryptonListBox
        Inherits ListBox
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
    End Class

    Public Class KryptonTrackBar
        Inherits TrackBar
        ''' <summary>
        ''' BackStyle, DrawBackground, PaletteMode and TrackBarSize are only stored here; in Krypton
        ''' they change how the track bar is drawn.
        ''' </summary>
        Public Property BackStyle As PaletteBackStyle
        Public Property DrawBackground As Boolean
        Public Property PaletteMode As PaletteMode
        Public Property TrackBarSize As PaletteTrackBarSize

        Public Sub New()
            AutoSize = False
        End Sub
    End Class

    Public Class KryptonManager
        Inherits Component

        ''' <summary>
        ''' This stub only joins the container and sets no global palette, unlike Krypton's manager,
        ''' which styles every Krypton control.
        ''' </summary>
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

    Public Class PaletteButtonStyle
        Public ReadOnly Property StateCommon As New PaletteState(Nothing)
    End Class

    Public Class PaletteButtonStyles
        Public ReadOnly Property ButtonStandalone As New PaletteButtonStyle
    End Class

    Public Class KryptonPalette
        Inherits Component
        ''' <summary>
        ''' The button styles are kept but reach no button in this stub, unlike Krypton, where a
        ''' palette restyles the controls that use it.
        ''' </summary>
        Public ReadOnly Property ButtonStyles As New PaletteButtonStyles

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
    End Class

End Namespace
