Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' The connection to an Ethernet board, at the host and port of My.Settings. Each call sends one
''' request line and reads the board's answer until the board closes the connection; the answer's
''' lines raise their events on the caller's thread before the call returns:
''' "NEWIP|x" sets NewIP, the board's write protection ("2": protected by DIP switch 2);
''' "IP|…", "INFO|…", "USER|…" and "MSG|…" raise CallIPFromDLLForm, CallINFOFromDLLForm,
''' CallUSERFromDLLForm and CallMSGFromDLLForm with what follows the first "|";
''' "MSGBOX" says that the board has a message, which YM_MSGBOX then fetches and shows.
''' </summary>
Public Class YMTCPData
    Public Event CallIPFromDLLForm(ByVal Daten As String)
    Public Event CallINFOFromDLLForm(ByVal Daten As String)
    Public Event CallUSERFromDLLForm(ByVal Daten As String)
    Public Event CallMSGFromDLLForm(ByVal Daten As String)

    Public Property NewIP As String = ""
    Public Property IPvalidate_Fenster_activ As Boolean

    Public Sub IP_Parameter_Abrufen()
        Anfrage("IP")
    End Sub

    Public Sub SET_NEW_IP_CONFIG(IP As String, Submaske As String, Gateway As String, Port As String)
        Anfrage("SETIP", IP, Submaske, Gateway, Port)
    End Sub

    Public Sub USER_Parameter_Abrufen(Index As String)
        Anfrage("USER", Index)
    End Sub

    Public Sub SET_NEW_USER_LOGIN(Vorname As String, Nachname As String, Email As String, Passwort As String, Index As String)
        Anfrage("SETUSER", Index, Vorname, Nachname, Email, Passwort)
    End Sub

    Public Sub DELETE_INDEX_USER(Index As String)
        Anfrage("DELUSER", Index)
    End Sub

    Public Sub DELETE_ALL_USER_LOGIN()
        Anfrage("DELALL")
    End Sub

    Public Sub MSG_Parameter_Abrufen()
        Anfrage("MSG")
    End Sub

    Private Sub Anfrage(ParamArray Felder As String())
        Dim Antwort As String
        Using client As New TcpClient(My.Settings.BoardHost, My.Settings.BoardPort)
            Dim stream = client.GetStream()
            Dim bytes = Encoding.UTF8.GetBytes(String.Join("|", Felder) & vbLf)
            stream.Write(bytes, 0, bytes.Length)
            Using reader As New StreamReader(stream, Encoding.UTF8)
                Antwort = reader.ReadToEnd()
            End Using
        End Using

        For Each Zeile In Antwort.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Teile = Zeile.Split({"|"c}, 2)
            Dim Daten = If(Teile.Length > 1, Teile(1), "")
            Select Case Teile(0)
                Case "NEWIP"
                    NewIP = Daten
                Case "IP"
                    RaiseEvent CallIPFromDLLForm(Daten)
                Case "INFO"
                    RaiseEvent CallINFOFromDLLForm(Daten)
                Case "USER"
                    RaiseEvent CallUSERFromDLLForm(Daten)
                Case "MSG"
                    RaiseEvent CallMSGFromDLLForm(Daten)
                Case "MSGBOX"
                    Using box As New YM_MSGBOX
                        box.ShowDialog()
                    End Using
            End Select
        Next
    End Sub
End Class
