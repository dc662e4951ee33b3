' Declares the EditOccup form's labels, panels, text boxes and one masked edit control as public
' WithEvents fields, so Handles clauses elsewhere in the partial class can bind to their events
' and outside code can reach them.
Partial Public Class EditOccup
    Inherits System.Windows.Forms.Form

	#Region " Windows Form Designer generated code "

	''' <summary>
	''' Each field stays Nothing until a control is assigned to it, so using one before then throws
	''' a NullReferenceException.
	''' </summary>
	Public WithEvents Label1_15 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label1_2 As System.Windows.Forms.Label
	Public WithEvents Panel2 As System.Windows.Forms.Panel
	''' <summary>
	''' Assigning a new control to a WithEvents field moves its Handles-bound handlers from the old
	''' control to the new one.
	''' </summary>
	Public WithEvents AltAddr2 As System.Windows.Forms.TextBox
	Public WithEvents Label5 As System.Windows.Forms.Label
	''' <summary>
	''' This control is not a System.Windows.Forms type, so its events and properties come from the
	''' DordeTia library, not from TextBox.
	''' </summary>
	Public WithEvents AltZip As DordeTia.Components.FunctionalityClass.MaskEdit
	Public WithEvents AltCity As System.Windows.Forms.TextBox
	Public WithEvents AltAddr1 As System.Windows.Forms.TextBox
	Public WithEvents Label1_31 As System.Windows.Forms.Label
	Public WithEvents Label1_30 As System.Windows.Forms.Label
	Public WithEvents Label1_29 As System.Windows.Forms.Label
	Public WithEvents Label23 As System.Windows.Forms.Label
	''' <summary>
	''' Panel2 and Panel4 are the only container fields declared here.
	''' </summary>
	Public WithEvents Panel4 As System.Windows.Forms.Panel
	Public WithEvents Label1_27 As System.Windows.Forms.Label
	Public WithEvents Label1_26 As System.Windows.Forms.Label
	Public WithEvents Label1_25 As System.Windows.Forms.Label
	Public WithEvents Label1_22 As System.Windows.Forms.Label
	Public WithEvents Label1_21 As System.Windows.Forms.Label
	Public WithEvents Label1_20 As System.Windows.Forms.Label
	Public WithEvents Label1_12 As System.Windows.Forms.Label
	Public WithEvents Label2_1 As System.Windows.Forms.Label
#End Region

End Class
