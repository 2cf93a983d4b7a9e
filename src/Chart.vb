Imports System.Data.SqlClient

Public Class Chart
    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)

    Private Sub Chart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Setting the date fires ValueChanged, which draws the first chart.
        Guna2DateTimePicker1.Value = Date.Today

    End Sub
    Sub loadPointsToChart()
        Dim query As String = "SELECT product, SUM(quantity) FROM ordertbl WHERE orderDate LIKE @a + '%' GROUP BY product"
        Dim cmd As New SqlCommand(query, con)
        ' orderDate is the text of Date.ToString(), which starts with the short date and a space,
        ' so the chosen day's short date and a space are matched as its prefix.
        Dim selectedDate As String = Guna2DateTimePicker1.Value.ToShortDateString() & " "
        cmd.Parameters.AddWithValue("@a", selectedDate)

        Dim da As New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        da.Fill(dt)

        Chart1.ChartAreas(0).AxisX.LabelStyle.Interval = 0.5
        If dt.Rows.Count > 0 Then
            For index As Integer = 0 To dt.Rows.Count - 1
                Chart1.Series("Product").Points.AddXY(dt.Rows(index)(0), dt.Rows(index)(1))
            Next

        End If

    End Sub

    Private Sub Guna2DateTimePicker1_ValueChanged(sender As Object, e As EventArgs) Handles Guna2DateTimePicker1.ValueChanged
        ' Clearing first keeps points from the previously chosen date off the chart.
        Chart1.Series("Product").Points.Clear()

        loadPointsToChart()
    End Sub

    Private Sub Guna2CirclePictureBox1_Click(sender As Object, e As EventArgs) Handles Guna2CirclePictureBox1.Click
        Me.Close()
    End Sub
End Class
