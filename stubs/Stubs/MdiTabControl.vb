' Stand-in for the third-party MdiTabControl (not served): each form added shows inside a tab of
' its own, titled by the form's Text; the close button closes the chosen tab's form, and a closed
' form takes its tab with it.
Namespace MdiTabControl
    Public Class TabControl
        Inherits UserControl

        Public Enum TabAlignment
            Top
            Bottom
        End Enum
        Public Enum Weight
            Soft = 1
            Medium = 2
            Strong = 3
            Strongest = 4
        End Enum
        Public Enum FlowDirection
            LeftToRight
            RightToLeft
        End Enum

        Friend ReadOnly Tabs As New System.Windows.Forms.TabControl With {.Dock = DockStyle.Fill}
        Private ReadOnly CloseButton As New Button With {.Text = "X", .Dock = DockStyle.Right, .Width = 24}
        Private ReadOnly Bar As New Panel With {.Dock = DockStyle.Top, .Height = 24}

        Public ReadOnly Property TabPages As TabPageCollection

        ''' <summary>
        ''' These settings are only stored: nothing here reads them, so the tabs keep the plain
        ''' WinForms look and place whatever Alignment, weight or images are set.
        ''' </summary>
        Public Property Alignment As TabAlignment
        Public Property MenuRenderer As ToolStripRenderer
        Public Property SmoothingMode As System.Drawing.Drawing2D.SmoothingMode
        Public Property TabBorderEnhanceWeight As Weight
        Public Property TabCloseButtonImage As Image
        Public Property TabCloseButtonImageDisabled As Image
        Public Property TabCloseButtonImageHot As Image
        Public Property TabsDirection As FlowDirection

        Public Sub New()
            TabPages = New TabPageCollection(Me)
            Bar.Controls.Add(CloseButton)
            Controls.Add(Tabs)
            Controls.Add(Bar)
            AddHandler CloseButton.Click, Sub() If Tabs.SelectedTab IsNot Nothing Then CType(Tabs.SelectedTab, TabPage).CloseForm()
            AddHandler Tabs.SelectedIndexChanged, Sub() CloseButton.Enabled = Tabs.SelectedTab IsNot Nothing AndAlso CType(Tabs.SelectedTab, TabPage).CloseButtonVisible
        End Sub
    End Class

    Public Class TabPageCollection
        Private ReadOnly Owner As TabControl

        Friend Sub New(ByVal owner As TabControl)
            Me.Owner = owner
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Owner.Tabs.TabPages.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As TabPage
            Get
                Return CType(Owner.Tabs.TabPages(index), TabPage)
            End Get
        End Property

        Public Function Add(ByVal form As Form) As TabPage
            Dim Page As New TabPage(form)
            Owner.Tabs.TabPages.Add(Page)
            Owner.Tabs.SelectedTab = Page
            form.Show()
            Return Page
        End Function
    End Class

    Public Class TabPage
        Inherits System.Windows.Forms.TabPage

        Public ReadOnly Property Form As Form

        Friend Sub New(ByVal form As Form)
            MyBase.New(form.Text)
            Me.Form = form
            form.TopLevel = False
            form.FormBorderStyle = FormBorderStyle.None
            form.Dock = DockStyle.Fill
            Controls.Add(form)
            AddHandler form.TextChanged, Sub() Text = form.Text
            AddHandler form.FormClosed, Sub() If Parent IsNot Nothing Then Parent.Controls.Remove(Me)
        End Sub

        Public Property CloseButtonVisible As Boolean = True

        Friend Sub CloseForm()
            If CloseButtonVisible Then Form.Close()
        End Sub
    End Class
End Namespace
