Namespace Wizard.Framework

    ''' <summary>
    ''' The wizard's pages in order; a page also has to be one of the wizard's controls to show.
    ''' </summary>
    Public Class WizardPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of WizardPage)

    End Class

End Namespace
