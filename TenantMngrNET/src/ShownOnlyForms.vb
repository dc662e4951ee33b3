' Forms that the first commit opens and defines nowhere, with no form under another name that fits.
' Their callers only show them, so nothing says what they hold: each is an empty window.
' Callers: Startup.Commands.vb OpenPrimaryForm (ChoicesForm), OpenSecondaryForm (SetupProceduresForm),
' OpenReportForm (BankAccountsForm), OpenSummaryForm (SummaryForm); Startup.Tools.vb ShowSettingsDialog
' (SettingsForm), ShowFormByTag (AddRent, AddRentPenalty, AddSecurityDeposit); Startup.Lifecycle.vb
' OnExpiryLinkClick (IncomeRefresh). No control of the first commit reaches any of these handlers
' but OnExpiryLinkClick, whose link Tags are hidden strings.

Public Class ChoicesForm : Inherits Form : End Class
Public Class SetupProceduresForm : Inherits Form : End Class
Public Class BankAccountsForm : Inherits Form : End Class
Public Class SummaryForm : Inherits Form : End Class
Public Class SettingsForm : Inherits Form : End Class
Public Class AddRent : Inherits Form : End Class
Public Class AddRentPenalty : Inherits Form : End Class
Public Class AddSecurityDeposit : Inherits Form : End Class
Public Class IncomeRefresh : Inherits Form : End Class

''' <summary>
''' Called by Startup.Lifecycle.vb HandleMenuItemClick for three menu items that no form of the first
''' commit builds: nothing says what the schedule holds, so its record actions do nothing.
''' </summary>
Public Class ChargeSchedule
    Inherits Form

    Public Sub AddRecord()
    End Sub

    Public Sub EditRecord()
    End Sub

    Public Sub DeleteRecord()
    End Sub

End Class
