' Stand-in for DevComponents.DotNetBar.ExpandablePanel (not served): a Panel with a title bar.
Namespace DevComponents.DotNetBar
    Public Class ExpandablePanel
        Inherits Windows.Forms.Panel

        Private ReadOnly _title As New Windows.Forms.Label With {.Dock = Windows.Forms.DockStyle.Top, .Height = 26, .TextAlign = Drawing.ContentAlignment.MiddleLeft}

        Public Sub New()
            Controls.Add(_title)
        End Sub

        Public Property CanvasColor As Drawing.Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        ''' <summary>
        ''' Ignored here: there is no expand button and the panel never collapses, unlike
        ''' DotNetBar's, which folds down to its title bar.
        ''' </summary>
        Public Property ExpandButtonVisible As Boolean = True
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property TitleStyle As New ElementStyle

        Public Property TitleHeight As Integer
            Get
                Return _title.Height
            End Get
            Set(value As Integer)
                _title.Height = value
            End Set
        End Property

        Public Property TitleText As String
            Get
                Return _title.Text
            End Get
            Set(value As String)
                _title.Text = value
            End Set
        End Property

        ''' <summary>The title docks first (back of the z-order), so a child docked Fill starts below it.</summary>
        Protected Overrides Sub OnControlAdded(e As Windows.Forms.ControlEventArgs)
            MyBase.OnControlAdded(e)
            _title.SendToBack()
        End Sub
    End Class
End Namespace
