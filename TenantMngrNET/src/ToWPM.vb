' ReminderForm's "record commission" link shows ToWPM (ToWPM.Show()), which no file of the first
' commit defines and no form records a commission. Its caller only shows it, so nothing says
' what it holds: an empty window, as the other shown-only forms (ShownOnlyForms.vb).
Public Class ToWPM : Inherits Form : End Class
