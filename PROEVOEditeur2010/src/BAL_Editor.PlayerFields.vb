Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ' Where the two 220-byte player blocks sit in the save (README, "Layouts chosen here").
    Public Const Offset_Player_Datas_Start As Integer = 256
    Public Const Offset_Player_Datas_Now As Integer = 512

    Public plBALNow As New PlayerBAL_Now
    Public plBALStart As New PlayerBAL_Start
    Public playerBALStart As Byte()
    ' The header of the opened save, over srcBAL itself.
    Public dataBAL As New SaveBAL

    ' The XP of each ability as loaded, added by the ability handlers to (trained - base) * 100.
    Private dataBAL_XP_Attack, dataBAL_XP_Defense, dataBAL_XP_BodyBalance, dataBAL_XP_Stamina, dataBAL_XP_TopSpeed, _
        dataBAL_XP_Acceleration, dataBAL_XP_Response, dataBAL_XP_DribbleAcc, dataBAL_XP_DribbleSpd, dataBAL_XP_SPassAcc, _
        dataBAL_XP_SPassSpd, dataBAL_XP_LPassAcc, dataBAL_XP_LPassSpd, dataBAL_XP_ShotAcc, dataBAL_XP_ShotPower, _
        dataBAL_XP_ShotTech, dataBAL_XP_FKAcc, dataBAL_XP_Swerve, dataBAL_XP_Header, dataBAL_XP_Jump, _
        dataBAL_XP_Technique, dataBAL_XP_GKSkills, dataBAL_XP_Teamwork As Integer

    ' The number of ticked cards.
    Private Count_Cards As Integer

    ''' <summary>
    ''' Draws the current ratings on the "Main" series of the radar, in the order of its labels:
    ''' ATT attack, TEC technique, STA stamina, DEF defence, POW shot power, SPD top speed. The
    ''' rating handlers already run while InitializeComponent sets the spinners, before the series
    ''' is made: there is nothing to draw then.
    ''' </summary>
    Private Sub Afficher_Radar()
        Dim main As DataVisualization.Charting.Series = Chart_BAL.Series.FindByName("Main")
        If main Is Nothing Then Return
        main.Points.Clear()
        For Each n As NumericUpDown In {NumericUpDown13, NumericUpDown96, NumericUpDown10, NumericUpDown12, NumericUpDown102, NumericUpDown9}
            main.Points.AddY(n.Value)
        Next
    End Sub

End Class
