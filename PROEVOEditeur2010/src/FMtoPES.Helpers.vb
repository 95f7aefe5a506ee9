Partial Public Class FMtoPES
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The rows of sql read from the database the load button opened (its connection string is
    ''' kept in ParamConnexion).
    ''' </summary>
    Private Function GenererDataSet903(ByVal sql As String) As DataSet
        GenererDataSet903 = New DataSet
        Dim adapter As New Data.OleDb.OleDbDataAdapter(sql, ParamConnexion)
        adapter.Fill(GenererDataSet903)
    End Function

    Private Sub ConvertSpecialAbilityGK()
        ConvertSpecialAbility(Me, True)
    End Sub

    Private Sub ConvertSpecialAbilityPlayers()
        ConvertSpecialAbility(Me, False)
    End Sub

End Class
