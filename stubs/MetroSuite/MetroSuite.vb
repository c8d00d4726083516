' Stands in for the MetroSuite control library: each control is the nearest standard Windows Forms
' control with only the members that GalleZo uses. Colours, fonts and styles are kept, not drawn.

Namespace Design
    Public Enum Style
        Style1 = 1
        Style4 = 4
    End Enum
End Namespace

Public Class Features
    Public Enum Language
        German
    End Enum

    Public Shared Sub getInformation(language As Language)
        MessageBox.Show("MetroSuite: Steuerelemente im Metro-Stil für Windows Forms." & vbCrLf &
                        "Diese Fassung steht für die Bibliothek ein und baut auf den Standard-Steuerelementen auf.",
                        "Informationen zu MetroSuite")
    End Sub
End Class

Public Class MetroForm
    Inherits Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
    End Sub

    ' The form keeps its designed pixel layout: scaled by Mono's wider fonts, the status strip would
    ' fall out of the fixed window.
    Public Shadows Property AutoScaleMode As AutoScaleMode
End Class

Public Class MetroControlBox
    Inherits FlowLayoutPanel

    Private ReadOnly MaximizeButton As New Button With {.Text = "□"}
    Private MaximizeShown As Boolean = True

    Public Property FormHeight As Integer
    Public Property FormWidth As Integer

    Public Sub New()
        FlowDirection = FlowDirection.RightToLeft
        AddButton(New Button With {.Text = "X"}, Sub(form) form.Close())
        AddButton(MaximizeButton, Sub(form) form.WindowState = If(form.WindowState = FormWindowState.Maximized, FormWindowState.Normal, FormWindowState.Maximized))
        AddButton(New Button With {.Text = "–"}, Sub(form) form.WindowState = FormWindowState.Minimized)
    End Sub

    Private Sub AddButton(button As Button, action As Action(Of Form))
        button.Size = New Size(30, 22)
        button.FlatStyle = FlatStyle.Flat
        AddHandler button.Click, Sub() action(FindForm())
        Controls.Add(button)
    End Sub

    Public Property BoxMaximize As Boolean
        Get
            Return MaximizeShown
        End Get
        Set(value As Boolean)
            MaximizeShown = value
            MaximizeButton.Visible = value
        End Set
    End Property
End Class

Public Class MetroLabel
    Inherits Label

    Public Property ForeColorHover As Color
    Public Property ForeColorNormal As Color
    Public Property UseHoverMode As Boolean
End Class

Public Class MetroLabelHeader
    Inherits MetroLabel
End Class

Public Class MetroLinkLabel
    Inherits LinkLabel
End Class

Public Class MetroButton
    Inherits Button

    Public Property ColorScheme As MainColorScheme
    Public Property Style As Design.Style

    Public Class MainColorScheme
        Public Property BackgroundColorHover As Color
        Public Property BackgroundColorNormal As Color
        Public Property BackgroundColorPressed As Color
        Public Property BorderColor As Color
        Public Property BorderColorHover As Color
        Public Property BorderColorPressed As Color
    End Class
End Class

Public Class MetroStatusStrip
    Inherits StatusStrip

    Public Property Status As CurrentStatus

    Public Enum CurrentStatus
        Information
    End Enum
End Class

Public Class MetroProgressbar
    Inherits ProgressBar

    Public Property ColorScheme As MainColorScheme
    Public Property DrawBorders As Boolean
    Public Shadows Property Style As Design.Style

    Public Class MainColorScheme
        Public Property BackColorHover As Color
        Public Property BackColorNormal As Color
        Public Property BorderColor As Color
        Public Property ValueColor As Color
    End Class
End Class

Public Class MetroTabControl
    Inherits TabControl

    Public Property ColorScheme As MainColorScheme
    Public Property DoAnimation As Boolean
    Public Property DrawPolygon As Boolean
    Public Property FontNotSelectedTabs As Font
    Public Property FontSelectedTab As Font
    Public Property SelectedTabBold As Boolean
    Public Property Speed As Integer
    Public Property Style As eStyle

    Public Enum eStyle
        Style3 = 3
    End Enum

    ' The tabs on the left read across, as the designer lays them out.
    Public Sub New()
        DrawMode = TabDrawMode.OwnerDrawFixed
    End Sub

    Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
        TextRenderer.DrawText(e.Graphics, TabPages(e.Index).Text, If(e.Index = SelectedIndex, FontSelectedTab, FontNotSelectedTabs),
                              e.Bounds, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak Or TextFormatFlags.NoPrefix)
    End Sub

    Public Class MainColorScheme
        Public Property BackColorTabPage As Color
        Public Property BorderColor As Color
        Public Property LineColor As Color
        Public Property NotSelectedTabColor1 As Color
        Public Property NotSelectedTabColor2 As Color
        Public Property NotSelectedTabColor3 As Color
        Public Property PolygonColor As Color
        Public Property SelectedTabColor1 As Color
        Public Property SelectedTabColor2 As Color
        Public Property SelectedTabColor3 As Color
    End Class
End Class

Public Class MetroPanelSelection
    Inherits Panel

    Private ReadOnly Headline As New Label With {.Dock = DockStyle.Top, .AutoSize = True}
    Private ReadOnly Subline As New Label With {.Dock = DockStyle.Fill}

    Public Property ColorScheme As MainColorScheme
    Public Property Style As Design.Style

    Public Sub New()
        BorderStyle = BorderStyle.FixedSingle
        Controls.Add(Subline)
        Controls.Add(Headline)
    End Sub

    Public Property TextHeadline As String
        Get
            Return Headline.Text
        End Get
        Set(value As String)
            Headline.Text = value
        End Set
    End Property

    Public Property TextSubline As String
        Get
            Return Subline.Text
        End Get
        Set(value As String)
            Subline.Text = value
        End Set
    End Property

    Public Property HeadlineFont As Font
        Get
            Return Headline.Font
        End Get
        Set(value As Font)
            Headline.Font = value
        End Set
    End Property

    Public Property SubTextFont As Font
        Get
            Return Subline.Font
        End Get
        Set(value As Font)
            Subline.Font = value
        End Set
    End Property

    Public Class MainColorScheme
        Public Property BackgroundColorChecked As Color
        Public Property BackgroundColorHover As Color
        Public Property BackgroundColorNormal As Color
        Public Property BorderColor As Color
        Public Property BorderColorN As Color
    End Class
End Class
