''' <summary>
''' Reacts to presses in a DevExpress backstage view by matching the pressed item's caption.
''' "Options" closes the backstage and opens an options screen, "Exit" ends the application, and
''' "Help" shows the manual. "Backup", "Account" and "Info" each put a new page into their own
''' client panel inside an animated transition. All three panels are emptied first, so after each of
''' these presses only one panel holds a page.
''' </summary>
Public Class BackStage_View
    Dim firsttime As Boolean = False


    Private Sub BackstageViewControl1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.ItemClick

    End Sub

    Private Sub BackstageViewTabItem2_SelectedChanged(ByVal sender As Object, ByVal e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewTabItem2.SelectedChanged

    End Sub

    Private Sub BackstageViewControl1_ItemPressed(sender As Object, e As DevExpress.XtraBars.Ribbon.BackstageViewItemEventArgs) Handles BackstageViewControl1.ItemPressed
        Dim Caption As String
        Caption = e.Item.Caption
        ' Matching is on the exact caption text, so renaming an item breaks its case, and an
        ' unlisted caption does nothing.
        Select Case Caption
            Case "Options"
                BackstageViewControl1.Close()
                Child(New OptionsMenu, False)
            Case "Backup"
                ' StartTransition captures the panel before the change and EndTransition animates
                ' to the new state, so clearing and adding must stay between the two calls.
                TransitionManager1.StartTransition(BackstageViewClientControl2)
                ' All three panels are cleared, not only the target, so a page left under another
                ' tab is disposed and gets rebuilt the next time its item is pressed.
                ClearPanel(BackstageViewClientControl2)
                ClearPanel(BackstageViewClientControl4)
                ClearPanel(BackstageViewClientControl1)
                BackstageViewClientControl2.Controls.Add(New Backup With {
                    .Top = 0,
                    .Left = 0
                })
                TransitionManager1.EndTransition()
            Case "Account"
                TransitionManager1.StartTransition(BackstageViewClientControl4)
                ClearPanel(BackstageViewClientControl2)
                ClearPanel(BackstageViewClientControl4)
                ClearPanel(BackstageViewClientControl1)
                BackstageViewClientControl4.Controls.Add(New Acount With {
                    .Top = 0,
                    .Left = 0
                })
                TransitionManager1.EndTransition()
            Case "Info"
                TransitionManager1.StartTransition(BackstageViewClientControl1)
                ClearPanel(BackstageViewClientControl2)
                ClearPanel(BackstageViewClientControl4)
                ClearPanel(BackstageViewClientControl1)
                BackstageViewClientControl1.Controls.Add(New Info With {
                    .Top = 0,
                    .Left = 0
                })
                TransitionManager1.EndTransition()
            Case "Exit"
                Application.Exit()
            Case "Help"
                HelpDialoge("Manual", "Help")
        End Select
    End Sub

    ''' <summary>
    ''' Takes the first child off repeatedly until none remain, disposing each one after removal. An
    ''' empty panel skips the loop.
    ''' </summary>
    Private Sub ClearPanel(ByVal panel As System.Windows.Forms.Control)
        While panel.Controls.Count > 0
            Dim old As System.Windows.Forms.Control = panel.Controls(0)
            panel.Controls.RemoveAt(0)
            old.Dispose()
        End While
    End Sub

    Private Sub BackstageViewControl1_Shown(sender As Object, e As EventArgs) Handles BackstageViewControl1.Shown

    End Sub
End Class
