' Defines a form class whose constructor only runs the designer's InitializeComponent.
Imports DevExpress.XtraBars
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient


Public Class CostCalculator
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
