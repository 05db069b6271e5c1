' Stands in for the DevComponents control library: the wizard and its pages.
Imports System.ComponentModel
Imports System.Collections.ObjectModel

Namespace DotNetBar
    Public Class WizardPage
        Inherits Panel

        Private _nextState As eWizardButtonState

        Public Event NextButtonClick As CancelEventHandler
        Public Event BackButtonClick As CancelEventHandler
        Public Event FinishButtonClick As CancelEventHandler
        Public Event CancelButtonClick As CancelEventHandler

        Public ReadOnly Property Style As New ElementStyle()
        Public ReadOnly Property StyleMouseDown As New ElementStyle()
        Public ReadOnly Property StyleMouseOver As New ElementStyle()
        Public Property AntiAlias As Boolean
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public Property PageTitle As String = ""
        Public Property PageDescription As String = ""
        Public Property PageHeaderImage As Image

        Public Property NextButtonEnabled As eWizardButtonState
            Get
                Return _nextState
            End Get
            Set(value As eWizardButtonState)
                _nextState = value
                If TypeOf Parent Is Wizard Then DirectCast(Parent, Wizard).UpdateButtons()
            End Set
        End Property

        ' Raises the event of the pressed wizard button; False when a handler cancelled it.
        Friend Function Raise(button As Button, wizard As Wizard) As Boolean
            Dim e As New CancelEventArgs()
            If button Is wizard.ButtonNext Then RaiseEvent NextButtonClick(Me, e)
            If button Is wizard.ButtonBack Then RaiseEvent BackButtonClick(Me, e)
            If button Is wizard.ButtonFinish Then RaiseEvent FinishButtonClick(Me, e)
            If button Is wizard.ButtonCancel Then RaiseEvent CancelButtonClick(Me, e)
            Return Not e.Cancel
        End Function
    End Class

    Public Class WizardPageCollection
        Inherits Collection(Of WizardPage)

        Private ReadOnly wizard As Wizard

        Friend Sub New(wizard As Wizard)
            Me.wizard = wizard
        End Sub

        Public Sub AddRange(pages As WizardPage())
            For Each page As WizardPage In pages
                Add(page)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As WizardPage)
            MyBase.InsertItem(index, item)
            wizard.Controls.Add(item)
            wizard.SelectedPageIndex = Math.Max(wizard.SelectedPageIndex, 0)
        End Sub
    End Class

    ' Shows one page at a time under a header with its title and description; Back, Next, Finish
    ' and Cancel raise the page's events and a handler's Cancel keeps the page. Cancel then closes the form.
    Public Class Wizard
        Inherits Control

        Private _index As Integer = -1

        Public ReadOnly Property ButtonBack As New Button()
        Public ReadOnly Property ButtonNext As New Button()
        Public ReadOnly Property ButtonFinish As New Button()
        Public ReadOnly Property ButtonCancel As New Button With {.CausesValidation = False}
        Public ReadOnly Property WizardPages As WizardPageCollection
        Public ReadOnly Property FooterStyle As New ElementStyle()
        Public ReadOnly Property HeaderStyle As New ElementStyle()
        Public Property BackButtonText As String = "< Back"
        Public Property NextButtonText As String = "Next >"
        Public Property FinishButtonText As String = "Finish"
        Public Property CancelButtonText As String = "Cancel"
        Public Property FinishButtonTabIndex As Integer
        Public Property HeaderCaptionFont As Font
        Public Property HeaderDescriptionFont As Font
        Public Property HeaderDescriptionIndent As Integer = 16
        Public Property HelpButtonText As String = ""
        ''' <summary>
        ''' HelpButtonText and HelpButtonVisible are never read, so no Help button appears, whereas
        ''' the library shows one when HelpButtonVisible is set.
        ''' </summary>
        Public Property HelpButtonVisible As Boolean
        Public Property LicenseKey As String
        Public Property ButtonStyle As eWizardStyle

        Public Sub New()
            WizardPages = New WizardPageCollection(Me)
            DoubleBuffered = True
            ResizeRedraw = True
            For Each b As Button In {ButtonBack, ButtonNext, ButtonFinish, ButtonCancel}
                AddHandler b.Click, AddressOf OnButtonClick
                Me.Controls.Add(b)
            Next
        End Sub

        Public Property SelectedPageIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value
                For i = 0 To WizardPages.Count - 1
                    WizardPages(i).Visible = (i = value)
                Next
                UpdateButtons()
                Invalidate()
            End Set
        End Property

        Public Property SelectedPage As WizardPage
            Get
                Return If(_index >= 0 AndAlso _index < WizardPages.Count, WizardPages(_index), Nothing)
            End Get
            Set(value As WizardPage)
                SelectedPageIndex = WizardPages.IndexOf(value)
            End Set
        End Property

        ' Also takes over the button texts and the finish button's tab index.
        Friend Sub UpdateButtons()
            ButtonBack.Text = BackButtonText
            ButtonNext.Text = NextButtonText
            ButtonFinish.Text = FinishButtonText
            ButtonCancel.Text = CancelButtonText
            ButtonFinish.TabIndex = FinishButtonTabIndex
            Dim page = SelectedPage
            Dim last = _index = WizardPages.Count - 1
            ButtonBack.Enabled = _index > 0
            ButtonNext.Enabled = Not last AndAlso page IsNot Nothing AndAlso page.NextButtonEnabled <> eWizardButtonState.[False]
            ButtonFinish.Enabled = last
        End Sub

        ' A click first takes the focus to the button: when the field losing it fails its validation,
        ' the focus stays there and the click is not carried out.
        Private Sub OnButtonClick(sender As Object, e As EventArgs)
            Dim button = DirectCast(sender, Button)
            button.Select()
            If FindForm()?.ActiveControl IsNot button Then Return
            Dim page = SelectedPage
            If page Is Nothing OrElse Not page.Raise(button, Me) Then Return
            If sender Is ButtonNext Then SelectedPageIndex += 1
            If sender Is ButtonBack Then SelectedPageIndex -= 1
            If sender Is ButtonCancel AndAlso FindForm() IsNot Nothing Then FindForm().Close()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            Dim x = ClientSize.Width - 8
            For Each b As Button In {ButtonCancel, ButtonFinish, ButtonNext, ButtonBack}
                x -= b.Width + If(b Is ButtonBack, 0, 6)
                b.Location = New Point(x, ClientSize.Height - b.Height - 10)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim page = SelectedPage
            Dim header = New Rectangle(0, 0, Width, 66)
            Using back As New SolidBrush(If(HeaderStyle.BackColor.IsEmpty, Color.White, HeaderStyle.BackColor))
                e.Graphics.FillRectangle(back, header)
            End Using
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, header.Bottom, Width, header.Bottom)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, ButtonNext.Top - 8, Width, ButtonNext.Top - 8)
            If page Is Nothing Then Return
            Dim textWidth = Width - 24
            If page.PageHeaderImage IsNot Nothing Then
                e.Graphics.DrawImage(page.PageHeaderImage, Width - 60, 8, 48, 48)
                textWidth -= 60
            End If
            Dim captionFont = If(HeaderCaptionFont, New Font(Font, FontStyle.Bold))
            TextRenderer.DrawText(e.Graphics, page.PageTitle, captionFont, New Point(12, 8), ForeColor)
            TextRenderer.DrawText(e.Graphics, page.PageDescription, If(HeaderDescriptionFont, Font),
                New Rectangle(12 + HeaderDescriptionIndent, 10 + captionFont.Height, textWidth - HeaderDescriptionIndent, 40), ForeColor, TextFormatFlags.WordBreak)
        End Sub
    End Class
End Namespace
