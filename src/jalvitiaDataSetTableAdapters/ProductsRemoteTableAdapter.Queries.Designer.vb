Option Strict Off
Option Explicit On

Namespace jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsRemoteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(51) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName2, Category"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY UserCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (ProductName4 > @date) ORDER BY UserCode"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @sql) OR (UserCode LIKE @sql) OR (ProductName L"& _ 
                "IKE @sql) ORDER BY BarCode"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (CategoryID = @CategoryID) ORDER BY UserCode"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (CategoryID = @CategoryID) ORDER BY BarCode"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (CategoryID = @CategoryID) AND (UnitsInStock > 0) ORDER BY U"& _ 
                "serCode"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (CategoryID = @CategoryID) AND (UnitsInStock > 0) ORDER BY B"& _ 
                "arCode"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (ProductName3 = @Date) ORDER BY UserCode"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (ProductName3 = @Date) AND (UnitsInStock > 0) ORDER BY UserC"& _ 
                "ode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (Discount <> 0) ORDER BY UserCode, Discount"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (DtoExipDate > @DtoExipDate) ORDER BY UserCode"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT   BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pr"& _ 
                "oductName, ProductName2, ProductName3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName4, QuantityPerUnit, Q"& _ 
                "uantityPerUnit2nd, SupplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "       UnitsInStock, UserCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY CategoryID,  User"& _ 
                "Code"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT   BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pr"& _ 
                "oductName, ProductName2, ProductName3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName4, QuantityPerUnit, Q"& _ 
                "uantityPerUnit2nd, SupplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "       UnitsInStock, UserCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (UnitsInStock >"& _ 
                " 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY CategoryID, UserCode"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName2, Category"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (ProductName5 <>''"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY ProductID DESC"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName2, Category"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Image "& _ 
                "is not null)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY UserCode"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName2, Category"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Image "& _ 
                "is null)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY UserCode"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @BarCode) AND (UnitsInStock > 0) OR (UnitsInSto"& _ 
                "ck > 0) AND (UserCode LIKE @BarCode) OR (UnitsInStock > 0) AND (ProductName LIKE "& _ 
                "@BarCode) ORDER BY UserCode"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @BarCode) AND (UnitsInStock > 0) OR (UnitsInSto"& _ 
                "ck > 0) AND (UserCode LIKE @BarCode) OR (UnitsInStock > 0) AND (ProductName LIKE "& _ 
                "@BarCode) ORDER BY BarCode"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (DtoExipDate < @DtoExipDate) ORDER BY UserCode"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) ORDER BY BarCode"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(19).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products AS a WHERE ((SELECT COUNT(BarCode) AS Expr1 FROM Products WHERE (a."& _ 
                "BarCode = BarCode)) > 1) ORDER BY BarCode"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT Products_1.BarCode, Products_1.CategoryID, Products_1.Discount, Products_"& _ 
                "1.DtoExipDate, Products_1.PricePurchase, Products_1.ProductID, Products_1.Produc"& _ 
                "tName, Products_1.ProductName2, Products_1.ProductName3, Products_1.ProductName4"& _ 
                ", Products_1.QuantityPerUnit, Products_1.QuantityPerUnit2nd, Products_1.SupplierID, Products_1.Unit"& _ 
                "Price, Products_1.UnitPrice2, Products_1.UnitPrice3, Products_1.UnitPrice4, Produ"& _ 
                "cts_1.UnitsInStock, Products_1.UserCode, Products.CategoryID, Products.ProductName4"& _ 
                " FROM Products INNER JOIN Products AS Products_1 ON Produ"& _ 
                "cts.BarCode = Products_1.UserCode AND Products.BarCode <> Products.UserCode ORD"& _ 
                "ER BY Products.UserCode"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (ProductName2 LIKE @sql) ORDER BY UserCode"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT   TOP (1) ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitP"& _ 
                "rice, UnitPrice2, Discount, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit2nd, QuantityPerUnit, Unit"& _ 
                "sInStock, ProductName3, UnitPrice3, UnitPrice4, SupplierID, DtoExipDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "ProductName4, ProductName2, CategoryID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (P"& _ 
                "roductID = @PID)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (ProductID LIKE @sql) ORDER BY UserCode"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ProductName2, Category"& _ 
                "ID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (UnitPrice <"& _ 
                "> UnitPrice3) AND (UnitPrice3 <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY UserCode"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @sql) AND (MarketingNO = @Status) OR (Marketing"& _ 
                "NO = @Status) AND (UserCode LIKE @sql) OR (MarketingNO = @Status) AND (ProductNam"& _ 
                "e LIKE @sql) ORDER BY UserCode"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @sql) AND (MarketingNO = @Status) OR (Marketing"& _ 
                "NO = @Status) AND (UserCode LIKE @sql) OR (MarketingNO = @Status) AND (ProductNam"& _ 
                "e LIKE @sql) ORDER BY BarCode"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(28).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) and (CategoryID = @CategoryID) ORDER"& _ 
                " BY UserCode"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(29).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) and (CategoryID = @CategoryID) ORDER"& _ 
                " BY BarCode"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(30).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) and (CategoryID = @CategoryID)  AND ("& _ 
                "UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(31).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (MarketingNO = @Status) and (CategoryID = @CategoryID)  AND ("& _ 
                "UnitsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (UnitsInStock > @min) AND (UnitsInStock < @max) ORDER BY Use"& _ 
                "rCode"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@min", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@max", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, PricePurchase, UnitPrice, Un"& _ 
                "itPrice2, Discount, QuantityPerUnit2nd, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit, UnitsInStock, ProductName3, UnitPrice3, Un"& _ 
                "itPrice4, SupplierID, DtoExipDate, ProductName4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                ReorderLevel AS ProductName2, C"& _ 
                "ategoryID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (UnitsInStock <= ReorderLeve"& _ 
                "l) AND (MarketingNO <> 2) AND (ReorderLevel > 0) AND (UnitsInStock - ReorderLeve"& _ 
                "l <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY UserCode"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (UnitsInStock > 0) ORDER BY BarCode"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.Produ"& _ 
                "ctName, Products.PricePurchase, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Products.UnitPrice, Products.UnitPrice2, Prod"& _ 
                "ucts.Discount, Products.QuantityPerUnit2nd, Products.QuantityPerUnit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Products.Un"& _ 
                "itsInStock, Products.ProductName3, Products.UnitPrice3, Products.UnitPrice4, Pro"& _ 
                "ducts.SupplierID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Products.DtoExipDate, Products.ReorderLevel AS ProductName2,"& _ 
                " Products.CategoryID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                Suppliers.CompanyName AS ProductName4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      Products LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                " Suppliers ON Products.SupplierID = Suppliers.SupplierID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (Products.Units"& _ 
                "InStock <= Products.ReorderLevel) AND (Products.MarketingNO <> 2) AND (Products."& _ 
                "ReorderLevel > 0) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                AND (Products.UnitsInStock - Products.ReorderLevel <>"& _ 
                " 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Products.SupplierID, Products.UserCode"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) and (MarketingNO = @Status) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(37).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) and (MarketingNO = @Status) ORDER "& _ 
                "BY BarCode"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) AND (UnitsInStock > 0) and (Market"& _ 
                "ingNO = @Status)  ORDER BY BarCode"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) ORDER BY UserCode"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) ORDER BY BarCode"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) AND (UnitsInStock > 0) ORDER BY Us"& _ 
                "erCode"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(42).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = Me.Connection
            Me._commandCollection(43).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (SupplierID = @SupplierID) AND (UnitsInStock > 0) ORDER BY  "& _ 
                "BarCode"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(43).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = Me.Connection
            Me._commandCollection(44).CommandText = "SELECT TOP (1) BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, Product"& _ 
                "ID, ProductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, Quant"& _ 
                "ityPerUnit2nd, SupplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsIn"& _ 
                "Stock, UserCode FROM Products ORDER BY ProductID DESC"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = Me.Connection
            Me._commandCollection(45).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(46).Connection = Me.Connection
            Me._commandCollection(46).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode = @sql) OR (UserCode = @sql) ORDER BY UserCode"
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(47).Connection = Me.Connection
            Me._commandCollection(47).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products WHERE (BarCode LIKE @sql) OR (UserCode LIKE @sql) OR (ProductName L"& _ 
                "IKE @sql) ORDER BY UserCode"
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(47).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sql", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(48) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(48).Connection = Me.Connection
            Me._commandCollection(48).CommandText = "SELECT BarCode, CategoryID, Discount, DtoExipDate, PricePurchase, ProductID, Pro"& _ 
                "ductName, ProductName2, ProductName3, ProductName4, QuantityPerUnit, QuantityPer"& _ 
                "Unit2nd, S"& _ 
                "upplierID, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UserCode "& _ 
                "FROM Products ORDER BY BarCode"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(49) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(49).Connection = Me.Connection
            Me._commandCollection(49).CommandText = "SELECT     TOP (1) BarCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Product"& _ 
                "ID DESC"
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(50) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(50).Connection = Me.Connection
            Me._commandCollection(50).CommandText = "SELECT     TOP (1) UserCode"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY Product"& _ 
                "ID DESC"
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(51).Connection = Me.Connection
            Me._commandCollection(51).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         Discount = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (DtoExipDate < @Origi"& _ 
                "nal_DtoExipDate)"
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DtoExipDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCategoryID(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable, ByVal CategoryID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (CategoryID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(CategoryID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIMGisNotNull(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(14)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByIMGisNull(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(15)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySupplierID(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable, ByVal SupplierID As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(40)
            If (SupplierID.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(SupplierID.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySQL(ByVal dataTable As jalvitiaDataSet.ProductsRemoteDataTable, ByVal sql As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(47)
            If (sql Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(sql,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
