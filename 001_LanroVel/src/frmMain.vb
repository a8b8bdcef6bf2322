Imports System.IO
Imports WebSocket4Net
Imports SuperSocket.ClientEngine

Public Class frmMain

#Region "===================== See Recharge Grid Offline Api Response ===================== "

    Private Sub btnRgOffStart_Click(sender As Object, e As EventArgs) Handles btnRgOffStart.Click
        Try
            ' The three fields are checked untrimmed, so all must be non-empty; if any is empty,
            ' the click does nothing and shows no message.
            If txtRgOffUser.Text <> "" And txtRgOffUrl.Text <> "" And txtRgOffKey.Text <> "" Then
                ' Handlers are detached from the previous socket before it is replaced. This keeps
                ' its late events from reaching these methods alongside the new socket's events.
                ' It is closed only when open.
                If Rg_Offline_WebSoc IsNot Nothing Then
                    RemoveHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
                    RemoveHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
                    RemoveHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
                    If Rg_Offline_WebSoc.State = WebSocketState.Open Then
                        Rg_Offline_WebSoc.Close()
                    End If
                End If
                Rg_Offline_WebSoc = New WebSocket4Net.WebSocket("ws://" & txtRgOffUrl.Text.Trim() & "/wsclient")
                AddHandler Rg_Offline_WebSoc.Opened, AddressOf RgOffline_WebSocloggedIn
                AddHandler Rg_Offline_WebSoc.MessageReceived, AddressOf RgOffline_MessageReceived
                AddHandler Rg_Offline_WebSoc.Error, AddressOf RgOffline_WebSocError
                ' WebSocket4Net's Open returns at once. The login is sent later from the Opened
                ' handler, and failures arrive through the Error handler.
                Rg_Offline_WebSoc.Open()
            End If
        Catch ex As Exception
            ' Exceptions from the button go to Setting\log.txt under the startup folder, tagged
            ' with which action failed.
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Submit Btn" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    Private Sub RgOffline_WebSocloggedIn(sender As Object, e As EventArgs)
        Try
            ' Opened fires off the UI thread, so the text boxes are read through Invoke. User and
            ' key are joined by a comma into errormsg, e.g. "abc" and "k1" give "abc,k1".
            Dim account As String = CStr(Me.Invoke(Function() txtRgOffUser.Text & "," & txtRgOffKey.Text))
            ' Every outgoing message is a JSON array holding one object with the same seven keys;
            ' unused keys are sent as empty strings.
            Dim valuelist As New ArrayList From {
               New With {.[to] = "", .[from] = "", .errormsg = account, .status = "", .message = "", .reqid = "", .type = "LOGIN"}
           }
            Rg_Offline_WebSoc.Send(Newtonsoft.Json.JsonConvert.SerializeObject(valuelist))
        Catch ex As Exception
            ' Entries are inserted at the start of RgOffline_Log, so the newest comes first. The
            ' separator is inserted last and therefore sits above its entry.
            RgOffline_Log = RgOffline_Log.Insert(0, DateTime.Now & "Error IN UserOutWebSocLoggedIn :" & ex.Message & ex.StackTrace.ToString() & vbNewLine)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub

    Friend Sub RgOffline_MessageReceived(sender As Object, msg As WebSocket4Net.MessageReceivedEventArgs)
        Dim fromid As String = ""
        Dim toid As String = ""
        Dim errormsg As String = ""
        Dim status As String = ""
        Dim reqid As String = ""
        Dim type = ""
        ' A bare "PONG" text frame is not JSON. It only refreshes PongTime and logs the time.
        If msg.Message = "PONG" Then
            PongTime = DateTime.Now()
            RgOffline_Log = RgOffline_Log.Insert(0, " PONG-->" & DateTime.Now & vbNewLine)
        Else
            ' Untyped deserialization yields a Json.NET token that is indexed by key name. These
            ' six fields are read before the Try, so the catch below covers only the reply logic.
            Dim data As Object = Newtonsoft.Json.JsonConvert.DeserializeObject(msg.Message)

            toid = data("to").ToString
            fromid = data("from").ToString
            errormsg = data("errormsg").ToString
            status = data("status").ToString
            reqid = data("reqid").ToString
            type = data("type").ToString
            Try

                ' Only LOGIN_RESPONSE is acted on; any other type is read and then dropped without
                ' a reply.
                If type = "LOGIN_RESPONSE" Then
                    ' Settings are saved only after the server reports LOGIN_SUCCESS. Invoke runs
                    ' the text-box reads and saves on the UI thread.
                    If errormsg = "LOGIN_SUCCESS" Then
                        Me.Invoke(Sub()
                                      setreg(_ProductName, "RegUserName", txtRgOffUser.Text)
                                      setreg(_ProductName, "regAPIKey", txtRgOffKey.Text)
                                      setreg(_ProductName, "regURL", txtRgOffUrl.Text)
                                  End Sub)
                    End If
                    ' Whether or not login succeeded, a RECHARGE_RESPONSE is sent back. It echoes
                    ' to, from and reqid, and carries the whole received object as its message.
                    Dim rcdata = New ArrayList From {
                        New With {.[to] = toid, .[from] = fromid, .errormsg = "", .status = "", .message = data, .reqid = reqid, .type = "RECHARGE_RESPONSE"}
                    }
                    Rg_Offline_WebSoc.Send(Newtonsoft.Json.JsonConvert.SerializeObject(rcdata))
                End If
            Catch ex As Exception
                ' If handling fails, the peer still gets a RECHARGE_RESPONSE with the same ids,
                ' with the exception text in place of the received object.
                Dim rcdata = New ArrayList From {
                                                         New With {.[to] = toid, .[from] = fromid, .errormsg = "", .status = "", .message = ex.ToString, .reqid = reqid, .type = "RECHARGE_RESPONSE"}}
                Rg_Offline_WebSoc.Send(Newtonsoft.Json.JsonConvert.SerializeObject(rcdata))
            End Try
        End If
    End Sub

    Private Sub RgOffline_WebSocError(sender As Object, e As EventArgs)
        Try
            ' An error while the state is still Connecting means the socket never opened, so it is
            ' logged as a failure to connect rather than a dropped connection.
            If Rg_Offline_WebSoc.State = WebSocketState.Connecting Then
                RgOffline_Log = RgOffline_Log.Insert(0, "Unable to Connect to Recharge Grid-->" & DateTime.Now & vbNewLine)
            Else
                RgOffline_Log = RgOffline_Log.Insert(0, "Recharge Grid Connection Error-->" & DateTime.Now & vbNewLine)
            End If
        Catch ex As Exception
            RgOffline_Log = RgOffline_Log.Insert(0, DateTime.Now & "Error IN Rg_Offline_WebSoc :" & ex.Message & ex.StackTrace.ToString() & vbNewLine)
            RgOffline_Log = RgOffline_Log.Insert(0, "=========================================================================================================")
        End Try
    End Sub
    ''' <summary>
    ''' Stop closes the whole form rather than only the socket.
    ''' </summary>
    Private Sub btnRgOffStop_Click(sender As Object, e As EventArgs) Handles btnRgOffStop.Click
        Try

            Me.Close()
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Close Btn" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' The saved user, URL and key are loaded into the boxes under the same keys the
    ''' successful-login path writes.
    ''' </summary>
    Friend Sub frmMain_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            txtRgOffUser.Text = getreg(_ProductName, "RegUserName")
            txtRgOffUrl.Text = getreg(_ProductName, "regURL")
            txtRgOffKey.Text = getreg(_ProductName, "regAPIKey")
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Load Event" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

    ''' <summary>
    ''' Clear empties the boxes and overwrites the three stored values with empty strings, so the
    ''' next load also shows them blank.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Try
            txtRgOffUser.Text = ""
            txtRgOffUrl.Text = ""
            txtRgOffKey.Text = ""
            setreg(_ProductName, "RegUserName", txtRgOffUser.Text)
            setreg(_ProductName, "regAPIKey", txtRgOffKey.Text)
            setreg(_ProductName, "regURL", txtRgOffUrl.Text)
        Catch ex As Exception
            IO.File.AppendAllText(Application.StartupPath & "\\Setting\\log.txt", Environment.NewLine & "API Setting Clear Event" & Environment.NewLine & ex.ToString() & ex.StackTrace.Substring(ex.StackTrace.LastIndexOf("c")))
        End Try
    End Sub

#End Region
End Class
