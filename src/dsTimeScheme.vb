''' <summary>
''' The time schemes: one table DtScheme, a row a preset, kept in Timescheme.xml under
''' CountdownTimer.RootPath by TimeReg and read by TimeSet.
''' </summary>
Public Class dsTimeScheme
    Inherits DataSet

    Public Sub New()
        Dim DtScheme As New DataTable("DtScheme")
        DtScheme.Columns.Add("NameScheme", GetType(String))
        ' The times are bound to NumericUpDown.Value, so a new row starts at 0 instead of DBNull.
        DtScheme.Columns.Add("HrSCheme", GetType(Integer)).DefaultValue = 0
        DtScheme.Columns.Add("MnScheme", GetType(Integer)).DefaultValue = 0
        DtScheme.Columns.Add("SeScheme", GetType(Integer)).DefaultValue = 0
        DtScheme.Columns.Add("TsSound", GetType(String))
        Tables.Add(DtScheme)
    End Sub

End Class
