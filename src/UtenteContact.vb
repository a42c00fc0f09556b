' Questa Classe verifica diversi parametri inerenti l'utente 
' al momento in cui si connette alla base dati e al Sistema Operativo (Win2000 o WinXP) 

Public Class UtenteContact
    Private m_Utente As New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent)
    Private m_gruppoAssociato


    'Visualizza le proprietà del utente 
    'Serve per verificare che in maniera automatica vengano estrapolati i parametri richiesta.
    Public Sub Show()
        MsgBox( _
            "Utente: " & ControlChars.Tab & ControlChars.Tab & CurrentUserName & ControlChars.NewLine & _
            "Gruppo: " & ControlChars.Tab & ControlChars.Tab & m_gruppoAssociato & ControlChars.NewLine & _
            "Computer: " & ControlChars.Tab & CurrentMaschineName & ControlChars.NewLine & _
            "Dominio: " & ControlChars.Tab & ControlChars.Tab & DomainName & ControlChars.NewLine & _
            "Login: " & ControlChars.Tab & ControlChars.Tab & UserIdentityName & ControlChars.NewLine & _
            "OS: " & ControlChars.Tab & ControlChars.Tab & Environment.OSVersion.ToString, _
            MsgBoxStyle.Information Or MsgBoxStyle.OkOnly, _
            "Informazioni sull'utente")
    End Sub

    ' Legge gli utenti presenti nella tabella utenti gli compara con l'utente in esercizio'
    ' Per ogni utente presente in database viene associato un gruppo di utente 
    Public Function controlloAccesso() As Boolean
        Dim da As New ContactTableAdapters.UtentiTableAdapter
        Dim dt As DataTable
        dt = da.GetDataByUser(CurrentUserName)
        If dt.Rows.Count = 1 Then
            m_gruppoAssociato = dt.Rows(0)("Gruppo")
            If Not dt.Rows(0)("password") Is Convert.DBNull Then 'Verifica la password
                Dim i
                i = 0

                While i < 3
                    frmLogin.Dispose()
                    Dim s As String
                    s = frmLogin.avvia(CurrentUserName)
                    If s Is Nothing Then Return False 'Annulla o chiusura della finestra
                    If pwdEsatta(s, dt.Rows(0)("password")) Then
                        Return True
                    End If
                    i += 1
                End While

                If i = 3 Then 'per uscire dal ciclo dopo le tre password
                    MsgBox("Password errata!", MsgBoxStyle.Information)
                    Return False
                Else

                End If

            Else
                Return True
            End If

        Else
            MsgBox("Utente sconosciuto!", MsgBoxStyle.Information)
            Return False
        End If
    End Function

    ' Questa funzione effettua la verifica della password fra quella digitata e quella
    ' associata all'utente contenuta in database
    Private Function pwdEsatta(ByVal pwdDigitata As Object, ByVal pwdDataBase As Object) As Boolean
        If pwdDigitata = pwdDataBase Then
            Return True
        Else
            Return False
        End If
    End Function

    Public ReadOnly Property CurrentUserName() As String
        Get
            ' Rileva il nome dell'utente locale
            Return Environment.UserName
        End Get
    End Property

    Public ReadOnly Property CurrentMaschineName() As String
        Get
            ' Rileva il nome del computer locale
            Return Environment.MachineName
        End Get
    End Property

    Public ReadOnly Property DomainName() As String
        Get
            ' Rileva il nome del dominio in cui si trova il computer
            Return Environment.UserDomainName
        End Get
    End Property

    Public ReadOnly Property UserIdentityName() As String
        Get
            'Rileva il vero "NOME" dell'utente. Questa proprietà ha un ruolo molto importante per le sicurezze
            'Si basa su alcune classi dello spazio dei nomi System.Security.Principal
            'Quest'ultime si appoggiano a loro volta su: 
            'Kernel32.DLL e AdvApi32.DLL native di windows 
            Return m_Utente.Identity.Name
        End Get
    End Property

    Public ReadOnly Property IsAuthenticated() As String
        Get
            'Verifica se l'utente é riconosciuto da una struttura di gruppi 
            Return m_Utente.Identity.IsAuthenticated.ToString
        End Get
    End Property

    Public ReadOnly Property AuthenticationType() As String
        Get

            Return m_Utente.Identity.AuthenticationType
        End Get
    End Property

    Public ReadOnly Property GruppoAssociato() As String
        Get
            Return m_gruppoAssociato
        End Get
    End Property

End Class
