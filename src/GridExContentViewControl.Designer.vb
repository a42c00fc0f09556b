<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GridExContentViewControl
    Inherits GalriDor.ContentViewControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GridExContentViewControl))
        Me.cmdFormattaGriglia1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaGriglia")
        Me.cmdFormattaCondizioni1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaCondizioni")
        Me.cmdFormattaCampi1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaCampi")
        Me.cmdFormattaTutto11 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaTutto")
        Me.cmdFormattazione = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattazione")
        Me.cmdFormattaTutto12 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaTutto")
        Me.cmdFormattaGriglia = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaGriglia")
        Me.cmdFormattaCondizioni = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaCondizioni")
        Me.cmdFormattaCampi = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaCampi")
        Me.cmdSalva1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdSalvaConNome11 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaConNome")
        Me.cmdLoadLayout11 = New Janus.Windows.UI.CommandBars.UICommand("cmdLoadLayout")
        Me.cmdImpostazioni = New Janus.Windows.UI.CommandBars.UICommand("cmdImpostazioni")
        Me.cmdSalvaConNome12 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaConNome")
        Me.cmdLoadLayout12 = New Janus.Windows.UI.CommandBars.UICommand("cmdLoadLayout")
        Me.cmdEliminaLayout1 = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaLayout")
        Me.cmdSalva = New Janus.Windows.UI.CommandBars.UICommand("cmdSalva")
        Me.cmdEdita = New Janus.Windows.UI.CommandBars.UICommand("cmdEdita")
        Me.cmdNuovo = New Janus.Windows.UI.CommandBars.UICommand("cmdNuovo")
        Me.cmdSalvaConNome = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaConNome")
        Me.cmdFormattaTutto = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattaTutto")
        Me.cmdSalvaGrid = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaGrid")
        Me.cmdLoadLayout = New Janus.Windows.UI.CommandBars.UICommand("cmdLoadLayout")
        Me.cmdFormattazione1 = New Janus.Windows.UI.CommandBars.UICommand("cmdFormattazione")
        Me.cmdImpostazioni1 = New Janus.Windows.UI.CommandBars.UICommand("cmdImpostazioni")
        Me.cmdNuovo1 = New Janus.Windows.UI.CommandBars.UICommand("cmdNuovo")
        Me.cmdSalvaGrid1 = New Janus.Windows.UI.CommandBars.UICommand("cmdSalvaGrid")
        Me.UiCommandBar1 = New Janus.Windows.UI.CommandBars.UICommandBar()
        Me.CommandManager = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.cmdEliminaLayout = New Janus.Windows.UI.CommandBars.UICommand("cmdEliminaLayout")
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.LeftRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar1 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.CommandManagerP = New Janus.Windows.UI.CommandBars.UICommandManager(Me.components)
        Me.BottomRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.LeftRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.RightRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        Me.TopRebar2 = New Janus.Windows.UI.CommandBars.UIRebar()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanelView.SuspendLayout()
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TopRebar1.SuspendLayout()
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uiPanelView
        '
        Me.uiPanelView.Id = New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf")
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.Panels.Add(Me.uiPanelView)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(653, 462), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("6196f526-4a4b-4934-81db-3c056422deb0"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("b6091524-3d9e-4c0e-b734-a3537d0884c7"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("2cdbabaf-de03-4347-b5df-3e06d98a32bf"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("799bbdad-437f-469d-a438-3f470cf1df84"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiPanelViewContainer
        '
        Me.uiPanelViewContainer.Size = New System.Drawing.Size(651, 438)
        '
        'uiPanelView
        '
        Me.uiPanelView.Location = New System.Drawing.Point(3, 31)
        Me.uiPanelView.Size = New System.Drawing.Size(653, 462)
        '
        'cmdFormattaGriglia1
        '
        Me.cmdFormattaGriglia1.Key = "cmdFormattaGriglia"
        Me.cmdFormattaGriglia1.Name = "cmdFormattaGriglia1"
        '
        'cmdFormattaCondizioni1
        '
        Me.cmdFormattaCondizioni1.Key = "cmdFormattaCondizioni"
        Me.cmdFormattaCondizioni1.Name = "cmdFormattaCondizioni1"
        '
        'cmdFormattaCampi1
        '
        Me.cmdFormattaCampi1.Key = "cmdFormattaCampi"
        Me.cmdFormattaCampi1.Name = "cmdFormattaCampi1"
        '
        'cmdFormattaTutto11
        '
        Me.cmdFormattaTutto11.Key = "cmdFormattaTutto"
        Me.cmdFormattaTutto11.Name = "cmdFormattaTutto11"
        '
        'cmdFormattazione
        '
        Me.cmdFormattazione.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdFormattaGriglia1, Me.cmdFormattaCondizioni1, Me.cmdFormattaCampi1, Me.cmdFormattaTutto12})
        Me.cmdFormattazione.CommandType = Janus.Windows.UI.CommandBars.CommandType.Menu
        Me.cmdFormattazione.Key = "cmdFormattazione"
        Me.cmdFormattazione.Name = "cmdFormattazione"
        Me.cmdFormattazione.Text = "Formattazione"
        '
        'cmdFormattaTutto12
        '
        Me.cmdFormattaTutto12.Key = "cmdFormattaTutto"
        Me.cmdFormattaTutto12.Name = "cmdFormattaTutto12"
        '
        'cmdFormattaGriglia
        '
        Me.cmdFormattaGriglia.Key = "cmdFormattaGriglia"
        Me.cmdFormattaGriglia.Name = "cmdFormattaGriglia"
        Me.cmdFormattaGriglia.Text = "Formatta griglia"
        '
        'cmdFormattaCondizioni
        '
        Me.cmdFormattaCondizioni.Key = "cmdFormattaCondizioni"
        Me.cmdFormattaCondizioni.Name = "cmdFormattaCondizioni"
        Me.cmdFormattaCondizioni.Text = "Formatta Condizioni"
        '
        'cmdFormattaCampi
        '
        Me.cmdFormattaCampi.Key = "cmdFormattaCampi"
        Me.cmdFormattaCampi.Name = "cmdFormattaCampi"
        Me.cmdFormattaCampi.Text = "Formatta Campi"
        '
        'cmdSalva1
        '
        Me.cmdSalva1.ImageKey = "Salva"
        Me.cmdSalva1.Key = "cmdSalva"
        Me.cmdSalva1.Name = "cmdSalva1"
        '
        'cmdSalvaConNome11
        '
        Me.cmdSalvaConNome11.Key = "cmdSalvaConNome"
        Me.cmdSalvaConNome11.Name = "cmdSalvaConNome11"
        '
        'cmdLoadLayout11
        '
        Me.cmdLoadLayout11.Key = "cmdLoadLayout"
        Me.cmdLoadLayout11.Name = "cmdLoadLayout11"
        '
        'cmdImpostazioni
        '
        Me.cmdImpostazioni.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdSalva1, Me.cmdSalvaConNome12, Me.cmdLoadLayout12, Me.cmdEliminaLayout1})
        Me.cmdImpostazioni.CommandType = Janus.Windows.UI.CommandBars.CommandType.Menu
        Me.cmdImpostazioni.Key = "cmdImpostazioni"
        Me.cmdImpostazioni.Name = "cmdImpostazioni"
        Me.cmdImpostazioni.Text = "Impostazioni"
        '
        'cmdSalvaConNome12
        '
        Me.cmdSalvaConNome12.Key = "cmdSalvaConNome"
        Me.cmdSalvaConNome12.Name = "cmdSalvaConNome12"
        '
        'cmdLoadLayout12
        '
        Me.cmdLoadLayout12.Key = "cmdLoadLayout"
        Me.cmdLoadLayout12.Name = "cmdLoadLayout12"
        '
        'cmdEliminaLayout1
        '
        Me.cmdEliminaLayout1.Key = "cmdEliminaLayout"
        Me.cmdEliminaLayout1.Name = "cmdEliminaLayout1"
        '
        'cmdSalva
        '
        Me.cmdSalva.ImageKey = "saveHS.bmp"
        Me.cmdSalva.Key = "cmdSalva"
        Me.cmdSalva.Name = "cmdSalva"
        Me.cmdSalva.SelectedImageKey = "saveHS.bmp"
        Me.cmdSalva.Text = "Salva"
        '
        'cmdEdita
        '
        Me.cmdEdita.ImageKey = "EditTableHS.bmp"
        Me.cmdEdita.Key = "cmdEdita"
        Me.cmdEdita.Name = "cmdEdita"
        Me.cmdEdita.Text = "Edita"
        '
        'cmdNuovo
        '
        Me.cmdNuovo.ImageIndex = 0
        Me.cmdNuovo.Key = "cmdNuovo"
        Me.cmdNuovo.Name = "cmdNuovo"
        Me.cmdNuovo.Text = "Nuovo"
        '
        'cmdSalvaConNome
        '
        Me.cmdSalvaConNome.ImageIndex = 4
        Me.cmdSalvaConNome.Key = "cmdSalvaConNome"
        Me.cmdSalvaConNome.Name = "cmdSalvaConNome"
        Me.cmdSalvaConNome.Text = "Salva con nome"
        '
        'cmdFormattaTutto
        '
        Me.cmdFormattaTutto.Key = "cmdFormattaTutto"
        Me.cmdFormattaTutto.Name = "cmdFormattaTutto"
        Me.cmdFormattaTutto.Text = "Formatta"
        '
        'cmdSalvaGrid
        '
        Me.cmdSalvaGrid.ImageIndex = 6
        Me.cmdSalvaGrid.Key = "cmdSalvaGrid"
        Me.cmdSalvaGrid.Name = "cmdSalvaGrid"
        Me.cmdSalvaGrid.Text = "Salva"
        '
        'cmdLoadLayout
        '
        Me.cmdLoadLayout.ImageIndex = 7
        Me.cmdLoadLayout.Key = "cmdLoadLayout"
        Me.cmdLoadLayout.Name = "cmdLoadLayout"
        Me.cmdLoadLayout.Text = "Carica layout da Db"
        '
        'cmdFormattazione1
        '
        Me.cmdFormattazione1.Key = "cmdFormattazione"
        Me.cmdFormattazione1.Name = "cmdFormattazione1"
        '
        'cmdImpostazioni1
        '
        Me.cmdImpostazioni1.Key = "cmdImpostazioni"
        Me.cmdImpostazioni1.Name = "cmdImpostazioni1"
        '
        'cmdNuovo1
        '
        Me.cmdNuovo1.ImageKey = "Nuovo"
        Me.cmdNuovo1.Key = "cmdNuovo"
        Me.cmdNuovo1.Name = "cmdNuovo1"
        '
        'cmdSalvaGrid1
        '
        Me.cmdSalvaGrid1.Key = "cmdSalvaGrid"
        Me.cmdSalvaGrid1.Name = "cmdSalvaGrid1"
        '
        'UiCommandBar1
        '
        Me.UiCommandBar1.AllowMerge = Janus.Windows.UI.InheritableBoolean.[True]
        Me.UiCommandBar1.CommandManager = Me.CommandManager
        Me.UiCommandBar1.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdFormattazione1, Me.cmdImpostazioni1, Me.cmdNuovo1, Me.cmdSalvaGrid1})
        Me.UiCommandBar1.Key = "StandardMenu"
        Me.UiCommandBar1.Location = New System.Drawing.Point(0, 0)
        Me.UiCommandBar1.Name = "UiCommandBar1"
        Me.UiCommandBar1.RowIndex = 0
        Me.UiCommandBar1.Size = New System.Drawing.Size(321, 28)
        Me.UiCommandBar1.Text = "StandardMenu"
        '
        'CommandManager
        '
        Me.CommandManager.BottomRebar = Me.BottomRebar1
        Me.CommandManager.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.CommandManager.Commands.AddRange(New Janus.Windows.UI.CommandBars.UICommand() {Me.cmdFormattazione, Me.cmdFormattaGriglia, Me.cmdFormattaCondizioni, Me.cmdFormattaCampi, Me.cmdImpostazioni, Me.cmdSalva, Me.cmdEdita, Me.cmdNuovo, Me.cmdSalvaConNome, Me.cmdFormattaTutto, Me.cmdSalvaGrid, Me.cmdLoadLayout, Me.cmdEliminaLayout})
        Me.CommandManager.ContainerControl = Me
        Me.CommandManager.Id = New System.Guid("5653ab73-9e09-4e85-88d4-264b69311ede")
        Me.CommandManager.ImageList = Me.ImageList
        Me.CommandManager.LeftRebar = Me.LeftRebar1
        Me.CommandManager.RightRebar = Me.RightRebar1
        Me.CommandManager.TopRebar = Me.TopRebar1
        '
        'BottomRebar1
        '
        Me.BottomRebar1.CommandManager = Me.CommandManager
        Me.BottomRebar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar1.Location = New System.Drawing.Point(0, 0)
        Me.BottomRebar1.Name = "BottomRebar1"
        Me.BottomRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'cmdEliminaLayout
        '
        Me.cmdEliminaLayout.ImageIndex = 5
        Me.cmdEliminaLayout.Key = "cmdEliminaLayout"
        Me.cmdEliminaLayout.Name = "cmdEliminaLayout"
        Me.cmdEliminaLayout.Text = "Elimina layout"
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Palla")
        Me.ImageList.Images.SetKeyName(1, "Salva")
        Me.ImageList.Images.SetKeyName(2, "Edita")
        Me.ImageList.Images.SetKeyName(3, "Nuovo")
        Me.ImageList.Images.SetKeyName(4, "salva_con_nome")
        Me.ImageList.Images.SetKeyName(5, "elimina")
        Me.ImageList.Images.SetKeyName(6, "salva_tutto")
        Me.ImageList.Images.SetKeyName(7, "reload")
        Me.ImageList.Images.SetKeyName(8, "cancel.ico")
        Me.ImageList.Images.SetKeyName(9, "produzione")
        '
        'LeftRebar1
        '
        Me.LeftRebar1.CommandManager = Me.CommandManager
        Me.LeftRebar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar1.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar1.Name = "LeftRebar1"
        Me.LeftRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'RightRebar1
        '
        Me.RightRebar1.CommandManager = Me.CommandManager
        Me.RightRebar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar1.Location = New System.Drawing.Point(0, 0)
        Me.RightRebar1.Name = "RightRebar1"
        Me.RightRebar1.Size = New System.Drawing.Size(0, 0)
        '
        'TopRebar1
        '
        Me.TopRebar1.CommandBars.AddRange(New Janus.Windows.UI.CommandBars.UICommandBar() {Me.UiCommandBar1})
        Me.TopRebar1.CommandManager = Me.CommandManager
        Me.TopRebar1.Controls.Add(Me.UiCommandBar1)
        Me.TopRebar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar1.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar1.Name = "TopRebar1"
        Me.TopRebar1.Size = New System.Drawing.Size(659, 28)
        '
        'CommandManagerP
        '
        Me.CommandManagerP.BottomRebar = Me.BottomRebar2
        Me.CommandManagerP.ContainerControl = Me
        Me.CommandManagerP.Id = New System.Guid("05fde8cd-48a3-45af-b772-253ad98d955d")
        Me.CommandManagerP.LeftRebar = Me.LeftRebar2
        Me.CommandManagerP.RightRebar = Me.RightRebar2
        Me.CommandManagerP.TopRebar = Me.TopRebar2
        '
        'BottomRebar2
        '
        Me.BottomRebar2.CommandManager = Me.CommandManagerP
        Me.BottomRebar2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomRebar2.Location = New System.Drawing.Point(0, 496)
        Me.BottomRebar2.Name = "BottomRebar2"
        Me.BottomRebar2.Size = New System.Drawing.Size(659, 0)
        '
        'LeftRebar2
        '
        Me.LeftRebar2.CommandManager = Me.CommandManagerP
        Me.LeftRebar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.LeftRebar2.Location = New System.Drawing.Point(0, 0)
        Me.LeftRebar2.Name = "LeftRebar2"
        Me.LeftRebar2.Size = New System.Drawing.Size(0, 496)
        '
        'RightRebar2
        '
        Me.RightRebar2.CommandManager = Me.CommandManagerP
        Me.RightRebar2.Dock = System.Windows.Forms.DockStyle.Right
        Me.RightRebar2.Location = New System.Drawing.Point(659, 0)
        Me.RightRebar2.Name = "RightRebar2"
        Me.RightRebar2.Size = New System.Drawing.Size(0, 496)
        '
        'TopRebar2
        '
        Me.TopRebar2.CommandManager = Me.CommandManagerP
        Me.TopRebar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopRebar2.Location = New System.Drawing.Point(0, 0)
        Me.TopRebar2.Name = "TopRebar2"
        Me.TopRebar2.Size = New System.Drawing.Size(659, 0)
        '
        'GridExContentViewControl
        '
        Me.Controls.Add(Me.TopRebar1)
        Me.Controls.Add(Me.LeftRebar2)
        Me.Controls.Add(Me.RightRebar2)
        Me.Controls.Add(Me.TopRebar2)
        Me.Controls.Add(Me.BottomRebar2)
        Me.Name = "GridExContentViewControl"
        Me.Controls.SetChildIndex(Me.BottomRebar2, 0)
        Me.Controls.SetChildIndex(Me.TopRebar2, 0)
        Me.Controls.SetChildIndex(Me.RightRebar2, 0)
        Me.Controls.SetChildIndex(Me.LeftRebar2, 0)
        Me.Controls.SetChildIndex(Me.TopRebar1, 0)
        Me.Controls.SetChildIndex(Me.uiPanelView, 0)
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiPanelView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiPanelView.ResumeLayout(False)
        CType(Me.UiCommandBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TopRebar1.ResumeLayout(False)
        CType(Me.CommandManagerP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BottomRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeftRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RightRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TopRebar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UiCommandBar1 As Janus.Windows.UI.CommandBars.UICommandBar
    Friend WithEvents cmdFormattazione1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImpostazioni1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNuovo1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaGrid1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattazione As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaGriglia1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaCondizioni1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaCampi1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaTutto12 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaGriglia As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaCondizioni As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaCampi As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdImpostazioni As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalva1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaConNome12 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdLoadLayout12 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalva As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEdita As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdNuovo As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaConNome As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaTutto As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaGrid As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdLoadLayout As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdFormattaTutto11 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdSalvaConNome11 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdLoadLayout11 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEliminaLayout As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdEliminaLayout1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents BottomRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents LeftRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar1 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents CommandManager As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents LeftRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Protected WithEvents CommandManagerP As Janus.Windows.UI.CommandBars.UICommandManager
    Friend WithEvents BottomRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents RightRebar2 As Janus.Windows.UI.CommandBars.UIRebar
    Friend WithEvents TopRebar2 As Janus.Windows.UI.CommandBars.UIRebar
End Class
