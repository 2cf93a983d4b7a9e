' Reads each cafe table and any joined customer, ordered by table name, and adds one 130-pixel
' panel per row to backgroundPanel, five per grid row. Status 0 gives a green panel with only the
' name; any other status turns it red and adds the customer name at the bottom and the time
' elapsed since tableTime at the top. The x and y fields hold the grid offsets, and y is never
' reset, so a second call places panels below earlier ones.
Imports System.Data.SqlClient

Public Class table

    Dim con As New SqlConnection(My.Settings.cafedbConnectionString)
    Dim x As Integer = 0
    Dim y As Integer = 0


    Sub getTableFromDataBase()
        Dim j As Integer = 0

        Dim query As String = "select  cafeTable.tableName,cafeTable.tableStatus , customertbl.custName , cafeTable.tableTime from cafeTable left join customertbl on cafeTable.tableName = customertbl.custtable order by cafeTable.tableName"
        Dim cmd As New SqlCommand(query, con)
        Dim da As New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        da.Fill(dt)
        ' The outer loop runs once per data row, but j picks the row. With 7 rows, the first two
        ' passes place 5 and 2 panels, and later passes add nothing but still move y down.
        For index As Integer = 0 To dt.Rows.Count - 1
            For i As Integer = 0 To 4
                If j < dt.Rows.Count Then

                    Dim tableP As New Panel
                    Dim tableName As New Label
                    Dim customerName As New Label
                    Dim tableTime As New Label


                    tableName.Text = dt.Rows(j)(0)
                    tableName.ForeColor = Color.White
                    tableName.Font = New Font("Segoe UI", 18, FontStyle.Bold)
                    tableP.Controls.Add(tableName)
                    tableName.AutoSize = False
                    tableName.Dock = DockStyle.Fill
                    tableName.TextAlign = ContentAlignment.MiddleCenter

                    If dt.Rows(j)(1) = 0 Then


                        tableP.BackColor = Color.FromArgb(41, 187, 137)

                    Else

                        tableP.BackColor = Color.Red


                        customerName.Text = dt.Rows(j)(2)
                        customerName.ForeColor = Color.White
                        customerName.Font = New Font("Segoe UI", 10, FontStyle.Bold)
                        tableP.Controls.Add(customerName)
                        customerName.AutoSize = False
                        customerName.Dock = DockStyle.Bottom
                        customerName.TextAlign = ContentAlignment.BottomCenter

                        Dim time1 As DateTime = dt.Rows(j)(3)
                        Dim timeNow As DateTime = DateTime.Now
                        Dim timeCust As TimeSpan = timeNow - time1

                        ' Int drops fractional seconds, so the text shows whole hh:mm:ss. For
                        ' example, 3725.8 seconds shows as 01:02:05.
                        tableTime.Text = TimeSpan.FromSeconds(Int(timeCust.TotalSeconds)).ToString()
                        tableTime.ForeColor = Color.White
                        tableTime.Font = New Font("Segoe UI", 10, FontStyle.Bold)
                        tableP.Controls.Add(tableTime)
                        tableTime.AutoSize = False
                        tableTime.Dock = DockStyle.Top
                        tableTime.TextAlign = ContentAlignment.TopCenter

                    End If


                    tableP.Size = New Size(130, 130)
                    ' Each 130-wide panel sits on a 200-pixel step, so columns start at 70, 270,
                    ' 470 and so on.
                    tableP.Location = New Point(70 + x, 100 + y)
                    backgroundPanel.Controls.Add(tableP)

                    j += 1
                    x += 200

                End If
            Next
            y += 200
            x = 0

        Next
    End Sub

End Class
