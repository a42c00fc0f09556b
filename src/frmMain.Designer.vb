<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.VisualStyleManager = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.commandManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdFile = New Janus.Windows.UI.CommandBars.UICommand("cmdFile")
        Me.cmdBackup = New Janus.Windows.UI.CommandBars.UICommand("cmdBackup")
        Me.cmdConnessione = New Janus.Windows.UI.CommandBars.UICommand("cmdConnessione")
        Me.cmdPrevisione = New Janus.Windows.UI.CommandBars.UICommand("cmdPrevisione")
        Me.cmdEsci = New Janus.Windows.UI.CommandBars.UICommand("cmdEsci")
        Me.cmdUtente = New Janus.Windows.UI.CommandBars.UICommand("cmdUtente")
        Me.cmdInfo = New Janus.Windows.UI.CommandBars.UICommand("cmdInfo")
        Me.cmdCampi = New Janus.Windows.UI.CommandBars.UICommand("cmdCampi")
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiPanelMenu = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelMenuContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.uiPanelView = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiPanelViewContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.ExplorerBar1 = New Janus.Windows.ExplorerBar.ExplorerBar()
        Me.lstViste = New System.Windows.Forms.ListBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        CType(Me.commandManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelMenu.SuspendLayout()
        Me.uiPanelView.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdFile
        '
        Me.cmdFile.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdBackup, Me.cmdConnessione, Me.cmdPrevisione, Me.cmdEsci})
        Me.cmdFile.CommandType = Janus.Windows.UI.CommandBars.CommandType.Menu
        Me.cmdFile.Key = "cmdFile"
        Me.cmdFile.Name = "cmdFile"
        Me.cmdFile.Text = "File"
        Me.cmdBackup.Key = "cmdBackup"
        Me.cmdBackup.Name = "cmdBackup"
        Me.cmdBackup.Text = "Backup database"
        Me.cmdConnessione.Key = "cmdConnessione"
        Me.cmdConnessione.Name = "cmdConnessione"
        Me.cmdConnessione.Text = "Connessione"
        Me.cmdPrevisione.Key = "cmdPrevisione"
        Me.cmdPrevisione.Name = "cmdPrevisione"
        Me.cmdPrevisione.Text = "Import previsione produzione"
        Me.cmdEsci.Key = "cmdEsci"
        Me.cmdEsci.Name = "cmdEsci"
        Me.cmdEsci.Text = "Esci"
        Me.cmdUtente.Key = "cmdUtente"
        Me.cmdUtente.Name = "cmdUtente"
        Me.cmdUtente.Text = "Utente"
        Me.cmdInfo.Key = "cmdInfo"
        Me.cmdInfo.Name = "cmdInfo"
        Me.cmdInfo.Text = "Informazioni"
        Me.cmdCampi.Key = "cmdCampi"
        Me.cmdCampi.Name = "cmdCampi"
        Me.cmdCampi.Text = "Campi"
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.CommandManager = Me.commandManager
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdFile, Me.cmdUtente, Me.cmdCampi, Me.cmdInfo})
        Me.UiCommandBar1.Key = "MainMenu"
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Text = "MainMenu"
        '
        'commandManager
        '
        Me.commandManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.commandManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdFile, Me.cmdBackup, Me.cmdConnessione, Me.cmdPrevisione, Me.cmdEsci, Me.cmdUtente, Me.cmdCampi, Me.cmdInfo})
        Me.commandManager.ContainerControl = Me
        Me.commandManager.Id = New System.Guid("8e6f0c52-3f0b-4a57-9d1e-5b7c2a4e9f10")
        Me.commandManager.TopRebar = Me.TopRebar1
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.commandManager
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Name = "TopRebar1"
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.ContainerControl = Me
        Me.uiPanelMenu.Id = New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelMenu)
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), Janus.Windows.UI.Dock.PanelDockStyle.Left, New System.Drawing.Size(220, 540), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(780, 540), True)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelMenu
        '
        Me.uiPanelMenu.InnerContainer = Me.uiPanelMenuContainer
        Me.uiPanelMenu.Name = "uiPanelMenu"
        Me.uiPanelMenu.Text = "Menu"
        Me.uiPanelMenuContainer.Controls.Add(Me.ExplorerBar1)
        Me.uiPanelMenuContainer.Controls.Add(Me.lstViste)
        Me.uiPanelMenuContainer.Name = "uiPanelMenuContainer"
        '
        'ExplorerBar1
        '
        Me.ExplorerBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExplorerBar1.Name = "ExplorerBar1"
        '
        'lstViste
        '
        Me.lstViste.DisplayMember = "ViewName"
        Me.lstViste.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lstViste.Name = "lstViste"
        Me.lstViste.Size = New System.Drawing.Size(220, 120)
        '
        'uiPanelView
        '
        Me.uiPanelView.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanelView.InnerContainer = Me.uiPanelViewContainer
        Me.uiPanelView.Name = "uiPanelView"
        Me.uiPanelView.Text = "View"
        Me.uiPanelViewContainer.Name = "uiPanelViewContainer"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmMain
        '
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.uiPanelView)
        Me.Controls.Add(Me.uiPanelMenu)
        Me.Controls.Add(Me.TopRebar1)
        Me.Name = "frmMain"
        Me.Text = "Magazzino.RS"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.commandManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelMenu.ResumeLayout(False)
        Me.uiPanelView.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents VisualStyleManager As Janus.Windows.Common.VisualStyleManager
    Public WithEvents commandManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents cmdFile As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdBackup As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdConnessione As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdPrevisione As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEsci As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdUtente As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdInfo As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdCampi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents uiPanelMenu As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiPanelMenuContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiPanelView As Janus.Windows.UI.Dock.UIPanel
    Public WithEvents uiPanelViewContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents ExplorerBar1 As Janus.Windows.ExplorerBar.ExplorerBar
    Friend WithEvents lstViste As System.Windows.Forms.ListBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

End Class
