' Stand-in for DevExpress (bars and ribbon): the part of DevExpress.XtraEditors.BaseEdit that a bar edit
' item uses to show its own value in its editor: that is no edit, so no EditValueChanged is raised for it.
Namespace DevExpress.XtraEditors

    Partial Public Class BaseEdit

        Friend Sub SetEditValueQuietly(value As Object)
            If Object.Equals(fEditValue, value) Then Return
            fEditValue = value
            UpdateInner()
        End Sub

    End Class

End Namespace
