''' <summary>
''' Immagini dei dip-switch per il report: DataTable1 ha una colonna Byte() (BMP) per ciascuno
''' dei 14 interruttori, nell'ordine di btnReport_Click (SW1 1-4, SW2 1-8, SW3 1-2).
''' </summary>
Public Class dsImage
    Inherits DataSet

    Public ReadOnly DataTable1 As New DataTable("DataTable1")

    Public Sub New()
        For Each nome As String In {"SW1_1", "SW1_2", "SW1_3", "SW1_4", "SW2_1", "SW2_2", "SW2_3", "SW2_4", "SW2_5", "SW2_6", "SW2_7", "SW2_8", "SW3_1", "SW3_2"}
            DataTable1.Columns.Add(nome, GetType(Byte()))
        Next
        Tables.Add(DataTable1)
    End Sub

End Class
