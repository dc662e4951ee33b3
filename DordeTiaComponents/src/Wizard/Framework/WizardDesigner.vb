Namespace Wizard.Framework

    ''' <summary>
    ''' Design-time support named by DordeTiaWizard's attributes: the wizard takes child controls,
    ''' and its buttons take clicks in the designer so that pages can be stepped through.
    ''' </summary>
    Friend Class WizardDesigner
        Inherits System.Windows.Forms.Design.ParentControlDesigner

        Protected Overrides Function GetHitTest(ByVal point As Point) As Boolean
            Dim wizard As DordeTiaWizard = CType(Me.Control, DordeTiaWizard)
            Dim p As Point = wizard.PointToClient(point)
            Return wizard.GetChildAtPoint(p) IsNot Nothing AndAlso wizard.UserClickedAButtonAtDesignTime(p)
        End Function

    End Class

    ''' <summary>
    ''' The property grid's editor for DordeTiaWizard.WizardPages.
    ''' </summary>
    Friend Class WizardCollectionEditor
        Inherits System.ComponentModel.Design.CollectionEditor

        Public Sub New(ByVal type As Type)
            MyBase.New(type)
        End Sub

    End Class

End Namespace
