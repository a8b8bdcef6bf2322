''' <summary>
''' Asks for the weight (or quantity) of an item, shown in a FlyoutDialog by the POS screens. The
''' weight can be picked as kilograms and grams, or typed; TextEdit1 holds the answer, and an empty
''' TextEdit1 means nothing was entered.
''' </summary>
Public Class frmCustomWeightAsk

    Public Sub New(Measure As String)
        InitializeComponent()
        LabelControl1.Text = "Weight" & If(Convert.ToString(Measure) <> "" AndAlso Convert.ToString(Measure) <> "0", " (" & Measure & ")", "")
        For i As Integer = 0 To 50
            ComboBoxEdit1.Properties.Items.Add(i.ToString)
        Next
        For i As Integer = 0 To 950 Step 50
            ComboBoxEdit2.Properties.Items.Add(i.ToString)
        Next
        ComboBoxEdit1.SelectedIndex = 0
        ComboBoxEdit2.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Kilograms and grams give the weight in kilograms, for example 1 kg and 250 g give 1.25.
    ''' </summary>
    Private Sub ComboBoxEdit_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged, ComboBoxEdit2.SelectedIndexChanged
        If Val(ComboBoxEdit1.Text) = 0 AndAlso Val(ComboBoxEdit2.Text) = 0 Then Exit Sub
        TextEdit1.Text = ((Val(ComboBoxEdit1.Text) * 1000 + Val(ComboBoxEdit2.Text)) / 1000).ToString
    End Sub

    Private Sub frmCustomWeightAsk_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextEdit1.Focus()
    End Sub

    Private Sub TextEdit1_KeyDown(sender As Object, e As KeyEventArgs) Handles TextEdit1.KeyDown
        If e.KeyCode = Keys.Enter Then SimpleButton1_Click(Nothing, Nothing)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If TextEdit1.Text <> "" AndAlso Not IsNumeric(TextEdit1.Text) Then
            Msg("Enter a number")
            Exit Sub
        End If
        FindForm.DialogResult = DialogResult.OK
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        FindForm.DialogResult = DialogResult.Cancel
    End Sub
End Class
