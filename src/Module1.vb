Imports System.Data.OleDb

Module Module1
    ''' <summary>
    ''' The program's one connection; Sub Main opens it and every form's queries run on it through Com.
    ''' </summary>
    Public Con As New OleDbConnection(My.Settings.DBConnectionString)
    Public Com As New OleDbCommand("", Con)

    Public Sub Main(ByVal args() As String)
        Con.Open()
        If args.Length > 0 AndAlso args(0) = "Form4" Then
            Application.Run(New Form4)
        Else
            Application.Run(New feditothercharges)
        End If
    End Sub

    ''' <summary>
    ''' Adds one row to the list: the item's Text is the ID, its subitems the type and the amount.
    ''' </summary>
    Public Sub AddDataToLvw(ByVal Lvw As ListView, ByVal id As String, ByVal type As String, ByVal amount As String)
        Lvw.Items.Add(New ListViewItem(New String() {id, type, amount}))
    End Sub
End Module
