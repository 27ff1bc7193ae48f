' Runs two LaunchMode-based queries on load, fills five labels from the first result and binds the
' second to the grid before building the chart.
Partial Public NotInheritable Class BuildingRightsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleFormLoad(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This title shows only while the queries run, because it is cleared once the grid is
        ' bound.
        Me.Text = EmbeddedStringReader.ReadString(2517)
        Dim table As DataTable
        ' Both queries insert Program.LaunchMode between two embedded fragments and share the
        ' same closing fragment.
        Dim query As String = EmbeddedStringReader.ReadString(2522) & Program.LaunchMode & EmbeddedStringReader.ReadString(1124)
        table = Program.LoadTable(query, "")
        ' Row indexes and column names are embedded values, and an index past the returned rows
        ' throws, which aborts the remaining load steps.
        cllblAciklama.Text = table.Rows(EmbeddedDataReader.ReadInt32(916))(EmbeddedStringReader.ReadString(2660)).ToString()
        cllblHareketKod.Text = table.Rows(EmbeddedDataReader.ReadInt32(920))(EmbeddedStringReader.ReadString(2667)).ToString()
        cllblYFTip.Text = table.Rows(EmbeddedDataReader.ReadInt32(924))(EmbeddedStringReader.ReadString(2678)).ToString()
        cllblMiktar.Text = table.Rows(EmbeddedDataReader.ReadInt32(928))(EmbeddedStringReader.ReadString(2699)).ToString()
        cllblSeriNo.Text = table.Rows(EmbeddedDataReader.ReadInt32(932))(EmbeddedStringReader.ReadString(2718)).ToString()
        query = EmbeddedStringReader.ReadString(2731) & Program.LaunchMode & EmbeddedStringReader.ReadString(1124)
        table = Program.LoadTable(query, "")
        clgridYF.DataSource = table
        Me.Text = ""
        ' Called only after both tables have loaded.
        BuildChart()
        Me.Refresh()
    End Sub
End Class
