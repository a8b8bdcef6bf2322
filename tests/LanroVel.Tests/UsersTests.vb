Imports LanroVel
Imports LanroVel.DrateNex_OfficeDataSetTableAdapters

' Users: the Login table's adapter, as Add_Users and Add_Users_New use it, keeps a new user.
Public Class UsersTests
    Implements IClassFixture(Of Database)

    ''' <summary>
    ''' xUnit creates one Database for the whole class and passes it to this constructor.
    ''' </summary>
    Private ReadOnly Db As Database

    Public Sub New(db As Database)
        Me.Db = db
    End Sub

    <Fact>
    Public Sub ANewUserIsSavedBesideTheAdmin()
        Dim ds As New DrateNex_OfficeDataSet
        Dim adapter As New LoginTableAdapter
        adapter.Fill(ds.Login)
        ' The database handed in by the fixture must already hold an admin row.
        Assert.Contains(ds.Login.Rows.Cast(Of DataRow), Function(r) CStr(r("UserName")) = "admin")
        Dim row = ds.Login.NewLoginRow()
        row.UserName = "cashier"
        row.UserPassword = "pw"
        row.RoleMode = "User"
        row.IsPOS = True
        ds.Login.AddLoginRow(row)
        ' Update inserts the row added to the typed Login table.
        adapter.Update(ds.Login)
        ' A fresh DataSet and adapter show the row reached the database and not only the in-memory
        ' table.
        Dim again As New DrateNex_OfficeDataSet
        Call New LoginTableAdapter().Fill(again.Login)
        ' Single throws if cashier is missing or appears twice.
        Dim saved = again.Login.Rows.Cast(Of DataRow).Single(Function(r) CStr(r("UserName")) = "cashier")
        Assert.Equal("pw", CStr(saved("UserPassword")))
        Assert.True(CBool(saved("IsPOS")))
    End Sub
End Class
