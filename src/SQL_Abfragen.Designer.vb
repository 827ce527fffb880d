Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQL_Abfragen
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Public TextVerlauf As String
    Public TextStoerungen As String
    Public TextSummen As String
    Public TextMAXMIN As String
    Public TextWerteTeam As String
    Public TextWerteGruppe As String
    Public TextWerteGruppeStunde As String
    Public TextWerteTeamStunde As String
    Public TextFilterTeam As String
    Public TextSummenTeam As String
    Public TextSummenGruppe As String
    Public TextStoerungAlle As String
    Public TextSoerungenFilter As String
End Class
