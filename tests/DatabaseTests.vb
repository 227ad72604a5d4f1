Imports System.Data.SqlClient
Imports zalreVan

''' <summary>Test helpers: the SQL Server stand-in that tests/run starts on port 14333.</summary>
Friend Module TestDatabase
    ''' <summary>
    ''' Points the program at the stand-in; Mono's settings provider does not read a test assembly's
    ''' config, so the settings are set here.
    ''' </summary>
    Sub Use()
        Dim standIn = "Data Source=127.0.0.1,14333;Initial Catalog=jalvitia;User ID=sa;Password=sa"
        Global.zalreVan.My.Settings("ConnectionString") = standIn
        Global.zalreVan.My.Settings("jalvitiaConnectionString") = standIn
    End Sub

    ''' <summary>A small picture as the database keeps it.</summary>
    Function PictureBytes() As Byte()
        Using bmp As New Drawing.Bitmap(8, 6), ms As New IO.MemoryStream
            bmp.Save(ms, Drawing.Imaging.ImageFormat.Png)
            Return ms.ToArray()
        End Using
    End Function

    Function Execute(sql As String, ParamArray values() As Object) As Object
        Using con As New SqlConnection(Global.zalreVan.My.Settings.ConnectionString)
            con.Open()
            Dim cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Function AddProduct(barCode As String, userCode As String, name As String, price As Decimal, Optional image As Byte() = Nothing, Optional categoryID As Object = Nothing) As Integer
        Return Convert.ToInt32(Execute("INSERT INTO [Products] ([BarCode],[UserCode],[ProductName],[UnitPrice],[Image],[CategoryID]) VALUES (@p0,@p1,@p2,@p3,@p4,@p5); SELECT SCOPE_IDENTITY()",
                                       barCode, userCode, name, price, If(CObj(image), DBNull.Value), If(categoryID, DBNull.Value)))
    End Function
End Module
