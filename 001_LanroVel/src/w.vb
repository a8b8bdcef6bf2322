' One message to the Recharge Grid server (serialized as JSON): the fields frmMain sends, in the same order.
Public Class w(Of TTo, TFrom, TErrormsg, TStatus, TMessage, TReqid, TType)
    Public Property [to] As TTo
    Public Property from As TFrom
    Public Property errormsg As TErrormsg
    Public Property status As TStatus
    Public Property message As TMessage
    Public Property reqid As TReqid
    Public Property type As TType

    Public Sub New([to] As TTo, from As TFrom, errormsg As TErrormsg, status As TStatus, message As TMessage, reqid As TReqid, type As TType)
        Me.to = [to]
        Me.from = from
        Me.errormsg = errormsg
        Me.status = status
        Me.message = message
        Me.reqid = reqid
        Me.type = type
    End Sub
End Class
