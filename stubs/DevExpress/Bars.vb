' Stands in for DevExpress.XtraBars and DevExpress.XtraBars.Navigation (DevExpress libraries): the bar
' manager with its dock areas, and the navigation pane with its pages, written on Windows Forms.

Namespace DevExpress.XtraBars

    ' The program creates no bars or items: the manager only keeps its dock areas.
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property Form As Control
        Public Property MaxItemId As Integer

        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' An empty dock area of a BarManager.
    Public Class BarDockControl
        Inherits Control
        Public Property Manager As BarManager
    End Class

End Namespace

Namespace DevExpress.XtraBars.Navigation

    Public Enum ItemShowMode
        [Default] = 0
        Image = 1
        Text = 2
        ImageAndText = 3
    End Enum

    Public Class NavigationPageProperties
        ''' <summary>
        ''' ShowMode is stored but never read: every page button shows its image above its text,
        ''' whereas in DevExpress it chooses image, text or both.
        ''' </summary>
        Public Property ShowMode As ItemShowMode
    End Class

    Public Class NavigationPaneProperties
        Public ReadOnly Property AppearanceCaption As New AppearanceObject()
    End Class

    Public Class ButtonAppearances
        Public ReadOnly Property Normal As New AppearanceObject()
        ''' <summary>
        ''' Hovered is never applied, so buttons do not change when the mouse is over them, unlike
        ''' the DevExpress pane, which draws its hovered appearance.
        ''' </summary>
        Public ReadOnly Property Hovered As New AppearanceObject()
        Public ReadOnly Property Pressed As New AppearanceObject()
    End Class

    Public Class NavigationPageBase
        Inherits Panel
        Private _caption As String = ""
        Private _image As Image
        Friend Event CaptionChanged As EventHandler

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                RaiseEvent CaptionChanged(Me, EventArgs.Empty)
            End Set
        End Property
    End Class

    ' A page of a NavigationPane: holds controls, shown when its button is chosen.
    Public Class NavigationPage
        Inherits NavigationPageBase
        Public ReadOnly Property Properties As New NavigationPageProperties()
        Public ReadOnly Property Appearance As New AppearanceObject()
    End Class

    Public Class NavigationPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavigationPageBase)
        ''' <summary>
        ''' Changed is raised only from InsertItem, so removing, clearing or replacing a page leaves
        ''' the old buttons in the pane, while the DevExpress pane updates its buttons whenever its
        ''' pages change.
        ''' </summary>
        Friend Event Changed As EventHandler
        Public Sub AddRange(pages As NavigationPageBase())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As NavigationPageBase)
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Shows one page at a time, with a column of page buttons at the side.
    Public Class NavigationPane
        Inherits Panel
        Implements ISupportInitialize
        Private Const StripWidth As Integer = 170
        Private ReadOnly _strip As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .WrapContents = False, .AutoScroll = True}
        Private _selected As NavigationPageBase
        Public ReadOnly Property Pages As New NavigationPageCollection()
        Public ReadOnly Property Appearance As New AppearanceObject()
        Public ReadOnly Property AppearanceButton As New ButtonAppearances()
        Public ReadOnly Property PageProperties As New NavigationPaneProperties()
        ''' <summary>
        ''' RegularSize is only stored; layout always uses the fixed 170-pixel strip and the
        ''' control's own bounds, whereas the DevExpress pane takes its expanded size from
        ''' RegularSize.
        ''' </summary>
        Public Property RegularSize As Size
        Public Event SelectedPageIndexChanged As EventHandler

        Public Sub New()
            Controls.Add(_strip)
            AddHandler Pages.Changed, AddressOf BuildButtons
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler AppearanceButton.Normal.Changed, AddressOf BuildButtons
            AddHandler AppearanceButton.Pressed.Changed, AddressOf BuildButtons
        End Sub

        Public Property SelectedPage As NavigationPageBase
            Get
                Return _selected
            End Get
            Set(value As NavigationPageBase)
                If value Is _selected Then Return
                _selected = value
                ShowSelected()
                RaiseEvent SelectedPageIndexChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property SelectedPageIndex As Integer
            Get
                Return Pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                SelectedPage = If(value >= 0 AndAlso value < Pages.Count, Pages(value), Nothing)
            End Set
        End Property

        Private Sub BuildButtons(sender As Object, e As EventArgs)
            For Each b In _strip.Controls.OfType(Of Button)().ToList()
                b.Dispose()
            Next
            For Each p In Pages
                Dim page As NavigationPageBase = p
                If Not Controls.Contains(page) Then Controls.Add(page)
                RemoveHandler page.CaptionChanged, AddressOf BuildButtons
                AddHandler page.CaptionChanged, AddressOf BuildButtons
                Dim b As New Button With {.Text = page.Caption, .Image = page.Image, .Tag = page, .Height = If(page.Image Is Nothing, 36, page.Image.Height + 30), .TextImageRelation = TextImageRelation.ImageAboveText}
                If AppearanceButton.Normal.Font IsNot Nothing Then b.Font = AppearanceButton.Normal.Font
                AddHandler b.Click, Sub() SelectedPage = page
                _strip.Controls.Add(b)
            Next
            ShowSelected()
        End Sub

        Private Sub ShowSelected()
            For Each p In Pages
                p.Visible = (p Is _selected)
            Next
            For Each b In _strip.Controls.OfType(Of Button)()
                Dim sel As Boolean = (b.Tag Is _selected)
                b.ForeColor = If(sel AndAlso Not AppearanceButton.Pressed.ForeColor.IsEmpty, AppearanceButton.Pressed.ForeColor, SystemColors.ControlText)
                b.BackColor = If(sel, SystemColors.ControlLight, SystemColors.Control)
            Next
            PerformLayout()
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            Dim r As Rectangle = DisplayRectangle
            Dim rtl As Boolean = (RightToLeft = RightToLeft.Yes)
            _strip.SetBounds(If(rtl, r.Right - StripWidth, r.Left), r.Top, StripWidth, r.Height)
            For Each b In _strip.Controls.OfType(Of Button)()
                b.Width = _strip.ClientSize.Width - b.Margin.Horizontal
            Next
            For Each p In Pages
                p.SetBounds(If(rtl, r.Left, r.Left + StripWidth), r.Top, Math.Max(0, r.Width - StripWidth), r.Height)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
