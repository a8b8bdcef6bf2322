Imports System.Reflection
Imports LanroVel

' The main window after sign-in: each ribbon item opens its screen in the panel or as its own window.
Public Class MainWindowTests
    Implements IClassFixture(Of Database)

    Public Sub New(db As Database)
        ' Ui.Reset comes first so the test starts from a clean Ui state. Sign-in as admin happens
        ' only when no company code is set yet, so it runs at most once per session.
        Ui.Reset()
        Environment.CurrentDirectory = AccountTests.ProgramFolder()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Setting"))
        If _CompanyCode = 0 Then Session.SignInAsAdmin()
    End Sub

    <Fact>
    Public Sub EveryRibbonItemOpensItsScreen()
        ' Dialogs are closed as they open; "Raise Error" throws on purpose.
        Ui.Handlers.Add(Function(f)
                            ' Non-modal forms are left to the loop below, which records and closes
                            ' them. Modal dialogs get Cancel, which ends their ShowDialog.
                            If Not f.Modal Then Return False
                            f.DialogResult = DialogResult.Cancel
                            Return True
                        End Function)
        ' Names are read on the UI thread before the loop, and each item is looked up again by
        ' name for its own click. BarButtonItem43 is left out.
        Dim names = Ui.Get(Function() LanroVel.My.MyProject.Forms.Startup.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem).Select(Function(i) i.Name).Where(Function(n) n <> "BarButtonItem43").ToList())
        Dim failed As New List(Of String)
        Dim screens As New HashSet(Of String)
        For Each n In names
            Ui.Messages.Clear()
            Try
                Ui.Do(Sub()
                          Dim main = LanroVel.My.MyProject.Forms.Startup
                          Dim item = main.RibbonControl1.Items.Cast(Of DevExpress.XtraBars.BarItem).First(Function(i) i.Name = n)
                          ' PerformClick is non-public, so it is called by reflection with two
                          ' null arguments, as a click raises it.
                          item.GetType().GetMethod("PerformClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(item, {Nothing, Nothing})
                          ' DoEvents lets posted work run before the panel and the open forms are
                          ' read.
                          Application.DoEvents()
                          screens.UnionWith(main.PanelControl1.Controls.Cast(Of Control).Select(Function(c) c.GetType().Name))
                          ' ToList copies the forms first, because closing them changes OpenForms
                          ' while it is being walked.
                          For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x IsNot main AndAlso x.Visible).ToList()
                              screens.Add(f.GetType().Name)
                              f.Close()
                          Next
                      End Sub, 60)
            Catch ex As Exception
                ' A double-wrapped exception reports its innermost message. For example, ex→A→B
                ' reports B, while ex→A reports ex itself.
                failed.Add(n & ": " & If(ex.InnerException?.InnerException, ex).Message)
            End Try
            ' Messages are cleared for each item, so any error text the program shows is charged
            ' to the item just clicked.
            failed.AddRange(Ui.Messages.Where(Function(m) m.StartsWith("We encounter an error")).Select(Function(m) n & ": " & m))
        Next
        ' The dialogs' default instances were only hidden: dropped, as the program drops them, for the tests after.
        Ui.Do(Sub()
                  ' Every writable default-instance property except Startup is set to Nothing, so
                  ' the next use builds a new form.
                  For Each p In GetType(LanroVel.My.MyProject.MyForms).GetProperties().Where(Function(x) x.CanWrite AndAlso x.Name <> "Startup")
                      p.SetValue(LanroVel.My.MyProject.Forms, Nothing)
                  Next
              End Sub)
        Assert.Empty(failed)
        ' Passes when screens contains all five names; any other screens found are also allowed.
        Assert.Superset(New HashSet(Of String)({"ManageCompany", "Sale_InvoiceWindow", "frmBusiness", "frmManageItem", "frmBank"}), screens)
    End Sub
End Class
