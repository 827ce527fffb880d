Partial Public Class Auswertungen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text of a Vorgang code as the history stores it. 0 gives "P", which the callers turn into
    ''' "Produktion". 1 to 3 are also the Stoertyp codes of the reason list, so the combo boxes
    ''' that list these texts must keep this order. Shared, so other forms can call it without
    ''' creating the evaluation form.
    ''' </summary>
    Public Shared Function VorgangID_zu_Text(VorgangID As Byte) As String
        Select Case VorgangID
            Case 0
                Return "P"
            Case 1
                Return My.Resources.ProjektStrings.organisatStoerStr
            Case 2
                Return My.Resources.ProjektStrings.technischeStoerStr
            Case 3
                Return My.Resources.ProjektStrings.geplanterStillStr
            Case 4
                Return My.Resources.ProjektStrings.StoerungStr
            Case 5
                Return My.Resources.ProjektStrings.PauseStr
            Case 6
                Return My.Resources.ProjektStrings.StornoStr
            Case 10
                Return "Schichtstart"
            Case 11
                ' Code 11 marks both a continued shift and "keine Produktion".
                Return "Fortsetzung / " & My.Resources.ProjektStrings.keineProdStr
            Case Else
                Return VorgangID.ToString
        End Select
    End Function

    ''' <summary>
    ''' Replaces the numeric Vorgang column of the cycle list by its text, so the grid, the print
    ''' and the Excel export show the text. A column that already holds text (older database) is
    ''' left as it is. The text column takes the old column's name and position, because DGVTakte
    ''' binds it by name.
    ''' </summary>
    Private Sub Vorgang_als_Text()
        Dim Position As Integer = FilterDaten.Columns("Vorgang").Ordinal
        Dim Textspalte As New DataColumn("VorgangText", GetType(String))
        Dim VorgangText As String

        FilterDaten.Columns.Add(Textspalte)
        For Each zeile As DataRow In FilterDaten.Rows
            VorgangText = VorgangID_zu_Text(CByte(zeile("Vorgang")))
            If VorgangText = "P" Then VorgangText = My.Resources.ProjektStrings.ProduktionStr
            zeile("VorgangText") = VorgangText
        Next
        FilterDaten.Columns.Remove("Vorgang")
        Textspalte.ColumnName = "Vorgang"
        Textspalte.SetOrdinal(Position)
    End Sub

End Class
