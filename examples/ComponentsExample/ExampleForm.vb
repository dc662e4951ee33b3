' Shows the library's public controls that TenantMngr.NET itself does not use: a ProgressPane with
' a value, a MaskEdit (phone mask) and a DordeTiaWizard with two pages to step through.
Public Class ExampleForm
    Inherits Form

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind this wizard's PageChanged, Finish and Cancel
    ''' events.
    ''' </summary>
    Private WithEvents Wizard As New DordeTiaWizard()
    Private Progress As New ProgressPane()
    Private Phone As New MaskEdit()

    Public Sub New()
        Text = "DordeTia.Components example"
        ClientSize = New Size(672, 460)

        Progress.Dock = DockStyle.Top
        Progress.Maximum = 100
        Progress.Value = 60
        Progress.Caption = "60%"

        Phone.MaskType = MaskEdit.MaskedTypes.Phone
        Phone.MaskFormat = "(000)000-0000"
        Phone.setText("5551234567")
        Phone.Location = New Point(20, 20)

        Wizard.Dock = DockStyle.Fill
        AddPage("Step 1: type a phone number, then press Next.", Phone)
        AddPage("Step 2: press Back to return, or Finish to close.", Nothing)

        ' The Fill control is added first, so the Top-docked progress pane added after it takes
        ' the top edge and the wizard fills what is left.
        Controls.Add(Wizard)
        Controls.Add(Progress)
    End Sub

    Private Sub AddPage(ByVal title As String, ByVal content As Control)
        Dim page As New WizardPage()
        page.HeaderTitle = title
        Dim caption As New Label()
        caption.Text = title
        caption.Dock = DockStyle.Top
        If content IsNot Nothing Then page.Controls.Add(content)
        page.Controls.Add(caption)
        Wizard.Controls.Add(page)
        Wizard.WizardPages.Add(page)
    End Sub

    Private Sub Wizard_PageChanged(ByVal sender As Object, ByVal e As PageChangedEventArgs) Handles Wizard.PageChanged
        ' With PageIndex 0 and 1 for the two pages, this gives 60 and 100, so the last page
        ' reaches the Maximum set in the constructor.
        Progress.Value = 60 + 40 * e.PageIndex
        Progress.Caption = Progress.Value & "%"
    End Sub

    ''' <summary>
    ''' Finish and Cancel share one handler, so either one closes the form.
    ''' </summary>
    Private Sub Wizard_Done(ByVal sender As Object, ByVal e As EventArgs) Handles Wizard.Finish, Wizard.Cancel
        Close()
    End Sub

    <STAThread()>
    Public Shared Sub Main()
        Application.Run(New ExampleForm())
    End Sub

End Class
