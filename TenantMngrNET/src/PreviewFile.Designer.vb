Partial Public Class PreviewFile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PreviewBox As DordeTia.Components.FunctionalityClass.RichTextBoxEx
    Friend WithEvents PrintDialogBox As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocumentBox As System.Drawing.Printing.PrintDocument
    Friend WithEvents Toolbar As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents LeftDock As DevComponents.DotNetBar.DockSite
    Friend WithEvents RightDock As DevComponents.DotNetBar.DockSite
    Friend WithEvents TopDock As DevComponents.DotNetBar.DockSite
    Friend WithEvents SaveDialogBox As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BottomDock As DevComponents.DotNetBar.DockSite

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PreviewFile))
        Me.Toolbar = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.BottomDock = New DevComponents.DotNetBar.DockSite
        Me.LeftDock = New DevComponents.DotNetBar.DockSite
        Me.RightDock = New DevComponents.DotNetBar.DockSite
        Me.TopDock = New DevComponents.DotNetBar.DockSite
        Me.SaveDialogBox = New System.Windows.Forms.SaveFileDialog
        Me.PreviewBox = New DordeTia.Components.FunctionalityClass.RichTextBoxEx
        Me.PrintDialogBox = New System.Windows.Forms.PrintDialog
        Me.PrintDocumentBox = New System.Drawing.Printing.PrintDocument
        Me.SuspendLayout()
        '
        'Toolbar
        '
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.Toolbar.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.Toolbar.BottomDockSite = Me.BottomDock
        Me.Toolbar.DefinitionName = StringResolver.GetString(-780232187)
        Me.Toolbar.LeftDockSite = Me.LeftDock
        Me.Toolbar.ParentForm = Me
        Me.Toolbar.RightDockSite = Me.RightDock
        Me.Toolbar.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Toolbar.ThemeAware = False
        Me.Toolbar.TopDockSite = Me.TopDock
        '
        'BottomDock
        '
        Me.BottomDock.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.BottomDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomDock.Location = New System.Drawing.Point(0, 278)
        Me.BottomDock.Name = StringResolver.GetString(-780208326)
        Me.BottomDock.NeedsLayout = False
        Me.BottomDock.Size = New System.Drawing.Size(648, 20)
        Me.BottomDock.TabIndex = 9
        Me.BottomDock.TabStop = False
        '
        'LeftDock
        '
        Me.LeftDock.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.LeftDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftDock.Location = New System.Drawing.Point(0, 29)
        Me.LeftDock.Name = StringResolver.GetString(-780208942)
        Me.LeftDock.NeedsLayout = False
        Me.LeftDock.Size = New System.Drawing.Size(0, 249)
        Me.LeftDock.TabIndex = 6
        Me.LeftDock.TabStop = False
        '
        'RightDock
        '
        Me.RightDock.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.RightDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightDock.Location = New System.Drawing.Point(648, 29)
        Me.RightDock.Name = StringResolver.GetString(-780208916)
        Me.RightDock.NeedsLayout = False
        Me.RightDock.Size = New System.Drawing.Size(0, 249)
        Me.RightDock.TabIndex = 7
        Me.RightDock.TabStop = False
        '
        'TopDock
        '
        Me.TopDock.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.TopDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopDock.Location = New System.Drawing.Point(0, 0)
        Me.TopDock.Name = StringResolver.GetString(-780209017)
        Me.TopDock.NeedsLayout = False
        Me.TopDock.Size = New System.Drawing.Size(648, 29)
        Me.TopDock.TabIndex = 8
        Me.TopDock.TabStop = False
        '
        'SaveDialogBox
        '
        Me.SaveDialogBox.DefaultExt = StringResolver.GetString(-780232149)
        ' The filter is a hidden string: the stand-in's number is not a filter and would stop the form
        ' being built, so it is set only when it is one.
        If StringResolver.GetString(-780232143).Contains("|") Then Me.SaveDialogBox.Filter = StringResolver.GetString(-780232143)
        '
        'PreviewBox
        '
        Me.PreviewBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewBox.Location = New System.Drawing.Point(0, 29)
        Me.PreviewBox.Name = StringResolver.GetString(-780231733)
        Me.PreviewBox.Size = New System.Drawing.Size(648, 249)
        Me.PreviewBox.TabIndex = 152
        Me.PreviewBox.Text = String.Empty
        '
        'PrintDialogBox
        '
        Me.PrintDialogBox.UseEXDialog = True
        '
        'PreviewFile
        '
        Me.ClientSize = New System.Drawing.Size(648, 298)
        Me.Controls.Add(Me.PreviewBox)
        Me.Controls.Add(Me.LeftDock)
        Me.Controls.Add(Me.RightDock)
        Me.Controls.Add(Me.TopDock)
        Me.Controls.Add(Me.BottomDock)
        Me.Icon = CType(resources.GetObject(StringResolver.GetString(-780211974)), System.Drawing.Icon)
        Me.Name = StringResolver.GetString(-780231720)
        Me.Text = StringResolver.GetString(-780231690)
        Me.ResumeLayout(False)

    End Sub

End Class
