<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class InfoScreen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Friend WithEvents MainLayoutPanel As TableLayoutPanel

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InfoScreen))
        Me.MainLayoutPanel = New TableLayoutPanel()
        Me.TitleLayoutPanel = New TableLayoutPanel()
        Me.Copyright = New Label()
        Me.Title = New Label()
        Me.Version = New Label()
        Me.CopyrightLayoutPanel = New TableLayoutPanel()
        Me.License = New Label
        Me.Info = New Label()
        Me.pnlLogo = New Panel()
        Me.MainLayoutPanel.SuspendLayout()
        Me.TitleLayoutPanel.SuspendLayout()
        Me.CopyrightLayoutPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainLayoutPanel
        '
        resources.ApplyResources(Me.MainLayoutPanel, "MainLayoutPanel")
        Me.MainLayoutPanel.Controls.Add(Me.TitleLayoutPanel, 1, 1)
        Me.MainLayoutPanel.Controls.Add(Me.CopyrightLayoutPanel, 1, 2)
        Me.MainLayoutPanel.Controls.Add(Me.Info, 0, 2)
        Me.MainLayoutPanel.Controls.Add(Me.pnlLogo, 0, 1)
        Me.MainLayoutPanel.Name = "MainLayoutPanel"
        '
        'TitleLayoutPanel
        '
        resources.ApplyResources(Me.TitleLayoutPanel, "TitleLayoutPanel")
        Me.TitleLayoutPanel.Controls.Add(Me.Copyright, 0, 2)
        Me.TitleLayoutPanel.Controls.Add(Me.Title, 0, 0)
        Me.TitleLayoutPanel.Controls.Add(Me.Version, 0, 1)
        Me.TitleLayoutPanel.Name = "TitleLayoutPanel"
        '
        'Copyright
        '
        resources.ApplyResources(Me.Copyright, "Copyright")
        Me.Copyright.BackColor = Color.Transparent
        Me.Copyright.Name = "Copyright"
        '
        'Title
        '
        resources.ApplyResources(Me.Title, "Title")
        Me.Title.BackColor = Color.Transparent
        Me.Title.Name = "Title"
        '
        'Version
        '
        resources.ApplyResources(Me.Version, "Version")
        Me.Version.BackColor = Color.Transparent
        Me.Version.Name = "Version"
        '
        'CopyrightLayoutPanel
        '
        resources.ApplyResources(Me.CopyrightLayoutPanel, "CopyrightLayoutPanel")
        Me.CopyrightLayoutPanel.Controls.Add(Me.License, 0, 0)
        Me.CopyrightLayoutPanel.Name = "CopyrightLayoutPanel"
        '
        'License
        '
        resources.ApplyResources(Me.License, "License")
        Me.License.AutoEllipsis = True
        Me.License.Name = "License"
        '
        'Info
        '
        resources.ApplyResources(Me.Info, "Info")
        Me.Info.Name = "Info"
        '
        'pnlLogo
        '
        resources.ApplyResources(Me.pnlLogo, "pnlLogo")
        Me.pnlLogo.Name = "pnlLogo"
        '
        'InfoScreen
        '
        Me.AutoScaleMode = AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.MainLayoutPanel)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InfoScreen"
        Me.ShowInTaskbar = False
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.TitleLayoutPanel.ResumeLayout(False)
        Me.CopyrightLayoutPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Info As Label
    Friend WithEvents TitleLayoutPanel As TableLayoutPanel
    Friend WithEvents Title As Label
    Friend WithEvents Version As Label
    Friend WithEvents CopyrightLayoutPanel As TableLayoutPanel
    Friend WithEvents Copyright As Label
    Friend WithEvents License As Label
    Friend WithEvents pnlLogo As Panel
End Class
