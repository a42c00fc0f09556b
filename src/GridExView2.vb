''' <summary>
''' Binds GridEX to BindingSource1 on load, and on Edit opens a form of myFormType for the row at
''' the binding source's current position.
''' </summary>
Public Class GridExView2

#Region " Fields "

#End Region

#Region " Methods "

  Private Sub GridExView2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    currentGrid = GridEX
    If Not frmMain Is Nothing Then
      frmMain.VisualStyleManager.AddControl(Me, True)
    End If
    GridEX.DataSource = BindingSource1

    raiseGetFocusEvent()
    LoadSettings("Default")
  End Sub

  Public Overrides Sub Edit()
    If formName = "" Or myFormType Is Nothing Then
      Exit Sub
    Else
      ' Each Edit creates a new form instance and disposes it once showFormData returns.
      frmOBJ = Activator.CreateInstance(myFormType)
      frmOBJ.showFormData(BindingSource1.Position, DataProvider, Me.DataProvider.DataMember, False, frmMain.VisualStyleManager)
      frmOBJ.Dispose()
    End If
  End Sub

#End Region

End Class
