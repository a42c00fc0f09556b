Imports Janus.Windows.ExplorerBar
Imports System.Data.SqlClient

''' <summary>
''' Builds a two-level menu in a Janus explorer bar from the database. Each MenuGroups row becomes a
''' group, and the MenuButtons rows carrying that group's ID become its items. Images for both come
''' from the image list given to the constructor, indexed by each row's ImageNumber. Load adds to
''' whatever groups the bar already holds.
''' </summary>
Public Class Menu
    Dim EB As ExplorerBar
    Dim IMGLST As ImageList
    Dim SIMGLST As ImageList
    Public Sub New(ByRef EB As ExplorerBar, ByRef IMGLST As ImageList)
        Me.EB = EB
        Me.IMGLST = IMGLST
    End Sub

    Public Sub Load()
        Dim cn As New SqlConnection(My.Settings.CnnContact)
        Dim cmdGroup, cmdButton As SqlCommand
        ' Groups come in name order, and the buttons of each group in seq order.
        cmdGroup = New SqlCommand("SELECT ID, GroupName, ImageNumber FROM dbo.MenuGroups ORDER BY GroupName", cn)
        cmdButton = New SqlCommand("SELECT ID, ID_Group, ButtonName, ImageNumber, ObjectName, SQL,FormName FROM dbo.MenuButtons WHERE ( ID_Group = @ID_Group ) ORDER BY seq", cn)
        cmdButton.Parameters.Add(New SqlParameter("@ID_Group", Data.SqlDbType.UniqueIdentifier))
        Try
            cn.Open()
            Dim rs As SqlDataReader
            rs = cmdGroup.ExecuteReader()
            Dim primoLivello As ExplorerBarGroup
            Dim rsButton As SqlDataReader
            Dim secondoLivello As MainExplorerBarItem
            While rs.Read()
                'Primo livello menù
                primoLivello = New ExplorerBarGroup
                primoLivello.Text = CStr(rs.Item("GroupName"))
                primoLivello.Image = IMGLST.Images.Item(rs.Item("ImageNumber"))
                EB.Groups.Add(primoLivello)

                ' The one button command is reused for every group by changing only its parameter
                ' value, and its reader is closed before the next group is read.
                cmdButton.Parameters.Item("@ID_Group").Value = rs.Item("ID")
                rsButton = cmdButton.ExecuteReader()

                'Secondo livello menù
                While rsButton.Read()
                    secondoLivello = New MainExplorerBarItem

                    secondoLivello.Text = CStr(rsButton.Item("ButtonName"))
                    ' Null ObjectName, SQL and FormName values become empty strings, so items
                    ' built here hold strings instead of DBNull.
                    If Not rsButton.Item("ObjectName") Is Convert.DBNull Then
                        secondoLivello.ObjectName = rsButton.Item("ObjectName")
                    Else
                        secondoLivello.ObjectName = ""
                    End If
                    If Not rsButton.Item("SQL") Is Convert.DBNull Then
                        secondoLivello.SQL = rsButton.Item("SQL")
                    Else
                        secondoLivello.SQL = ""
                    End If
                    If Not rsButton.Item("FormName") Is Convert.DBNull Then
                        secondoLivello.FormName = rsButton.Item("FormName")
                    Else
                        secondoLivello.FormName = ""
                    End If

                    ' A button with no ImageNumber gets no image.
                    If Not rsButton.Item("ImageNumber") Is Convert.DBNull Then
                        secondoLivello.Image = IMGLST.Images.Item((rsButton.Item("ImageNumber")))
                    End If

                    primoLivello.Items.Add(secondoLivello)


                End While
                rsButton.Close()

            End While
            rs.Close()
        Catch ex As Exception
            MsgBox("Errore: " & ex.Message)
        Finally
            ' The connection is closed only if Open succeeded.
            If cn.State = ConnectionState.Open Then
                cn.Close()
            End If
        End Try

    End Sub

End Class
