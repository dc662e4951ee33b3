<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Export
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Export))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ExportType = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.FileLocation = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EndingDate = New System.Windows.Forms.DateTimePicker
        Me.StartingDate = New System.Windows.Forms.DateTimePicker
        Me.PopupWindow = New System.Windows.Forms.Button
        Me.PaneCaption1 = New DordeTia.Components.AppearanceClass.GradientLabel
        Me.ExportButton = New System.Windows.Forms.Button
        Me.Cancel_Butt = New System.Windows.Forms.Button
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.FolderBrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(231, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ExportType)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.ListBox2)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.FileLocation)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.EndingDate)
        Me.Panel1.Controls.Add(Me.StartingDate)
        Me.Panel1.Controls.Add(Me.PopupWindow)
        Me.Panel1.Location = New System.Drawing.Point(12, 36)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 135)
        Me.Panel1.TabIndex = 141
        '
        'ExportType
        '
        Me.ExportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ExportType.DropDownWidth = 86
        Me.ExportType.Items.AddRange(New Object() {"Text"})
        Me.ExportType.Location = New System.Drawing.Point(136, 34)
        Me.ExportType.Name = "ExportType"
        Me.ExportType.Size = New System.Drawing.Size(86, 21)
        Me.ExportType.TabIndex = 133
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 26)
        Me.Label4.TabIndex = 132
        Me.Label4.Text = "Export Type"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.Location = New System.Drawing.Point(472, 48)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(34, 15)
        Me.ListBox2.TabIndex = 131
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.Location = New System.Drawing.Point(472, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(34, 15)
        Me.ListBox1.TabIndex = 130
        Me.ListBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(464, 8)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(54, 21)
        Me.ComboBox1.TabIndex = 129
        Me.ComboBox1.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 27)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "File Location/Name"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FileLocation
        '
        Me.FileLocation.Location = New System.Drawing.Point(136, 8)
        Me.FileLocation.Name = "FileLocation"
        Me.FileLocation.Size = New System.Drawing.Size(273, 20)
        Me.FileLocation.TabIndex = 17
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 97)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 26)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Cash Balance Up To"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 26)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Cash Balance From"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndingDate
        '
        Me.EndingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.EndingDate.Location = New System.Drawing.Point(136, 97)
        Me.EndingDate.Name = "EndingDate"
        Me.EndingDate.Size = New System.Drawing.Size(125, 20)
        Me.EndingDate.TabIndex = 14
        Me.EndingDate.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'StartingDate
        '
        Me.StartingDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.StartingDate.Location = New System.Drawing.Point(136, 65)
        Me.StartingDate.Name = "StartingDate"
        Me.StartingDate.Size = New System.Drawing.Size(125, 20)
        Me.StartingDate.TabIndex = 13
        Me.StartingDate.Value = New Date(2006, 8, 2, 0, 0, 0, 0)
        '
        'PopupWindow
        '
        Me.PopupWindow.BackColor = System.Drawing.SystemColors.Control
        Me.PopupWindow.Location = New System.Drawing.Point(415, 8)
        Me.PopupWindow.Name = "PopupWindow"
        Me.PopupWindow.Size = New System.Drawing.Size(20, 21)
        Me.PopupWindow.TabIndex = 19
        Me.PopupWindow.Text = "..."
        Me.PopupWindow.UseVisualStyleBackColor = False
        '
        'PaneCaption1
        '
        Me.PaneCaption1.BackgroundGradientColor1 = System.Drawing.Color.LightSteelBlue
        Me.PaneCaption1.BackgroundGradientColor2 = System.Drawing.Color.CornflowerBlue
        Me.PaneCaption1.Caption = "Export Form"
        Me.PaneCaption1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaneCaption1.ForeColor = System.Drawing.Color.Black
        Me.PaneCaption1.Location = New System.Drawing.Point(12, 12)
        Me.PaneCaption1.Name = "PaneCaption1"
        Me.PaneCaption1.Size = New System.Drawing.Size(464, 24)
        Me.PaneCaption1.TabIndex = 140
        '
        'ExportButton
        '
        Me.ExportButton.BackColor = System.Drawing.SystemColors.Control
        Me.ExportButton.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExportButton.Location = New System.Drawing.Point(488, 104)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(104, 27)
        Me.ExportButton.TabIndex = 138
        Me.ExportButton.Text = "Ok"
        Me.ExportButton.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ExportButton.UseVisualStyleBackColor = True
        '
        'Cancel_Butt
        '
        Me.Cancel_Butt.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Butt.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Cancel_Butt.Location = New System.Drawing.Point(488, 144)
        Me.Cancel_Butt.Name = "Cancel_Butt"
        Me.Cancel_Butt.Size = New System.Drawing.Size(104, 27)
        Me.Cancel_Butt.TabIndex = 139
        Me.Cancel_Butt.Text = "Cancel"
        Me.Cancel_Butt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Cancel_Butt.UseVisualStyleBackColor = True
        '
        'SaveDialog
        '
        Me.SaveDialog.DefaultExt = "csv"
        '
        'Export
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 190)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PaneCaption1)
        Me.Controls.Add(Me.ExportButton)
        Me.Controls.Add(Me.Cancel_Butt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Export"
        Me.Text = "Export"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExportType As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents FileLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EndingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents StartingDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents PopupWindow As System.Windows.Forms.Button
    Friend WithEvents PaneCaption1 As DordeTia.Components.AppearanceClass.GradientLabel
    Friend WithEvents ExportButton As System.Windows.Forms.Button
    Friend WithEvents Cancel_Butt As System.Windows.Forms.Button
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
End Class
