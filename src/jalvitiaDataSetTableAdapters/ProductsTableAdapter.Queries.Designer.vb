Option Strict Off
Option Explicit On

Namespace jalvitiaDataSetTableAdapters
    
    Partial Public Class ProductsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(103) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT   ProductID, BarCode, UserCode, ProductName, ProductName2, ProductName3, P"& _ 
                "roductName4, ProductName5, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                QuantityTotal, Tax, SupplierID, CategoryID, UnitPrice, U"& _ 
                "nitsInStock, UnitsOnOrder, ReorderLevel, Discontinued, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                MarketingNO, Picture, Unit"& _ 
                "Price2, UnitPrice3, UnitPrice4, PricePurchase, Remark, BigProductID, UnitsOnPurch"& _ 
                "ase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Image, QuantityPerUnit, QuantityPerUnit2nd, Discount, PriceTransport, " & _ 
                "PriceFactory, DtoExipDate, timestamp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY UserCode"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "DELETE FROM Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode <> N'0')"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "dbo.DeleteQuery"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.StoredProcedure
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RETURN_VALUE", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.ReturnValue, 10, 0, Nothing, Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "DELETE FROM [Products] WHERE [ProductID] = @Original_ProductID AND [UnitsInStock]"& _ 
                " <=0"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock = 0) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductName4 BETWEEN @Da"& _ 
                "te1 AND @Date2) ORDER BY UserCode"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductName4 = @Date) OR"& _ 
                "DER BY UserCode"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (CategoryID = @CategoryID"& _ 
                ") ORDER BY UserCode"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (CategoryID = @CategoryID"& _ 
                ") AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (CategoryID = @CategoryID"& _ 
                ") AND (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(10) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductName3 = @Date) OR"& _ 
                "DER BY UserCode"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(10).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(11) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductName3 = @Date) AN"& _ 
                "D (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(11).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Date", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(12) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(12).Connection = Me.Connection
            Me._commandCollection(12).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (Discount <> 0) ORDER BY "& _ 
                "UserCode, Discount"
            Me._commandCollection(12).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(13).Connection = Me.Connection
            Me._commandCollection(13).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (DtoExipDate > @date) ORD"& _ 
                "ER BY UserCode"
            Me._commandCollection(13).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(13).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@date", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "DtoExipDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(14) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(14).Connection = Me.Connection
            Me._commandCollection(14).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductID = @ProductID)"
            Me._commandCollection(14).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(14).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(15).Connection = Me.Connection
            Me._commandCollection(15).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) O"& _ 
                "R (UserCode LIKE @UserCode) OR (ProductName LIKE @ProductName) ORDER BY UserCode"
            Me._commandCollection(15).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(15).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(16).Connection = Me.Connection
            Me._commandCollection(16).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) O"& _ 
                "R (UserCode LIKE @UserCode) ORDER BY UserCode"
            Me._commandCollection(16).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(16).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(17).Connection = Me.Connection
            Me._commandCollection(17).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) O"& _ 
                "R (UserCode LIKE @UserCode) OR (ProductName LIKE @ProductName) ORDER BY UserCode"
            Me._commandCollection(17).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(17).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(18).Connection = Me.Connection
            Me._commandCollection(18).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) A"& _ 
                "ND (UnitsInStock > 0) OR (UnitsInStock > 0) AND (UserCode LIKE @UserCode) OR (Un"& _ 
                "itsInStock > 0) AND (ProductName LIKE @ProductName) ORDER BY UserCode"
            Me._commandCollection(18).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(18).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(19) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(19).Connection = Me.Connection
            Me._commandCollection(19).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products AS a WHERE ((SELECT COUNT(BarCo"& _ 
                "de) AS Expr1 FROM Products WHERE (a.BarCode = BarCode)) > 1) ORDER BY BarCode"
            Me._commandCollection(19).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(20).Connection = Me.Connection
            Me._commandCollection(20).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode = @BarCode) OR ("& _ 
                "UserCode = @UserCode)"
            Me._commandCollection(20).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(20).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(21) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(21).Connection = Me.Connection
            Me._commandCollection(21).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products ORDER BY ProductID"
            Me._commandCollection(21).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(22).Connection = Me.Connection
            Me._commandCollection(22).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductID = @ProductID) "& _ 
                "ORDER BY UserCode"
            Me._commandCollection(22).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(22).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(23) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(23).Connection = Me.Connection
            Me._commandCollection(23).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductID = @ProductID)"
            Me._commandCollection(23).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(23).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(24).Connection = Me.Connection
            Me._commandCollection(24).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode = @BarCode) OR ("& _ 
                "UserCode = @UserCode) OR (ProductName = @ProductName) ORDER BY UserCode"
            Me._commandCollection(24).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(24).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(25) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(25).Connection = Me.Connection
            Me._commandCollection(25).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products"
            Me._commandCollection(25).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(26).Connection = Me.Connection
            Me._commandCollection(26).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (MarketingNO = @Status) O"& _ 
                "RDER BY UserCode"
            Me._commandCollection(26).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(26).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(27).Connection = Me.Connection
            Me._commandCollection(27).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > @min) AND"& _ 
                " (UnitsInStock < @max) ORDER BY UserCode"
            Me._commandCollection(27).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@min", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(27).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@max", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(28) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(28).Connection = Me.Connection
            Me._commandCollection(28).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock <= ReorderL"& _ 
                "evel) AND (MarketingNO <> 2) AND (ReorderLevel > 0) AND (UnitsInStock - ReorderL"& _ 
                "evel <> 0) ORDER BY UserCode"
            Me._commandCollection(28).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(29) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(29).Connection = Me.Connection
            Me._commandCollection(29).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > 0) ORDER "& _ 
                "BY BarCode"
            Me._commandCollection(29).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(30) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(30).Connection = Me.Connection
            Me._commandCollection(30).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > 0) ORDER "& _ 
                "BY ProductID DESC"
            Me._commandCollection(30).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(31) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(31).Connection = Me.Connection
            Me._commandCollection(31).CommandText = "SELECT   Products.BarCode, Products.CategoryID, Products.Discontinued, Products.D"& _ 
                "iscount, Products.Image, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.MarketingNO, Products.Picture, Products.Pri"& _ 
                "ceFactory, Products.PricePurchase, Products.PriceTransport, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ProductID, Produc"& _ 
                "ts.ProductName, Products.ProductName2, Products.ProductName3, Products.ProductNa"& _ 
                "me4, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Product"& _ 
                "s.QuantityTotal, Products.Remark, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ReorderLevel, Products.SupplierID, Pr"& _ 
                "oducts.Tax, Products.UnitPrice, Products.UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitPrice3, Products.Uni"& _ 
                "tPrice4, Products.UnitsInStock, Products.UnitsOnOrder, Products.UnitsOnPurchase,"& _ 
                " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UserCode, Suppliers.CompanyName AS ProductName5, Products.BigProductI"& _ 
                "D" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Suppliers ON Products.SupplierID = Suppli"& _ 
                "ers.SupplierID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE   (Products.UnitsInStock <= Products.ReorderLevel) AND (Product"& _ 
                "s.MarketingNO <> 2) AND (Products.ReorderLevel > 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                AND (Products.UnitsInStoc"& _ 
                "k - Products.ReorderLevel <> 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Products.SupplierID, Products.UserCode"
            Me._commandCollection(31).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(32).Connection = Me.Connection
            Me._commandCollection(32).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (SupplierID = @SupplierID"& _ 
                ") AND (MarketingNO = @Status) ORDER BY UserCode"
            Me._commandCollection(32).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(32).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Status", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(33) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(33).Connection = Me.Connection
            Me._commandCollection(33).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (SupplierID = @SupplierID"& _ 
                ") ORDER BY UserCode"
            Me._commandCollection(33).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(33).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(34) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(34).Connection = Me.Connection
            Me._commandCollection(34).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (SupplierID = @SupplierID"& _ 
                ") AND (UnitsInStock > 0) ORDER BY UserCode"
            Me._commandCollection(34).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(34).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(35) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(35).Connection = Me.Connection
            Me._commandCollection(35).CommandText = "SELECT TOP (100) BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExi"& _ 
                "pDate, Image, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport,"& _ 
                " ProductID, ProductName, ProductName2, ProductName3, ProductName4, ProductName5,"& _ 
                " QuantityPerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, Suppl"& _ 
                "ierID, Tax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnO"& _ 
                "rder, UnitsOnPurchase, UserCode, timestamp FROM Products ORDER BY UserCode"
            Me._commandCollection(35).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(36) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(36).Connection = Me.Connection
            Me._commandCollection(36).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > 0) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(36).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(37) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(37).Connection = Me.Connection
            Me._commandCollection(37).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > 0) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(37).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(38).Connection = Me.Connection
            Me._commandCollection(38).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UserCode = @UserCode)"
            Me._commandCollection(38).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(38).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(39) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(39).Connection = Me.Connection
            Me._commandCollection(39).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UserCode = @UserCode)"
            Me._commandCollection(39).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(39).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(40) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(40).Connection = Me.Connection
            Me._commandCollection(40).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode = @BarCode) OR ("& _ 
                "UserCode = @UserCode) ORDER BY UserCode"
            Me._commandCollection(40).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(40).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(41).Connection = Me.Connection
            Me._commandCollection(41).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode = @BarCode) OR ("& _ 
                "UserCode = @UserCode) OR (ProductName = @BarCode) ORDER BY UserCode"
            Me._commandCollection(41).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(41).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(42) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(42).Connection = Me.Connection
            Me._commandCollection(42).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock < 0) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(42).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(43) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(43).Connection = Me.Connection
            Me._commandCollection(43).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (UnitsInStock > 0) ORDER "& _ 
                "BY UserCode"
            Me._commandCollection(43).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(44).Connection = Me.Connection
            Me._commandCollection(44).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) O"& _ 
                "R (UserCode LIKE @UserCode)"
            Me._commandCollection(44).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(44).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(45).Connection = Me.Connection
            Me._commandCollection(45).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode = @BarCode) OR ("& _ 
                "UserCode = @UserCode)"
            Me._commandCollection(45).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(45).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(46) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(46).Connection = Me.Connection
            Me._commandCollection(46).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (BarCode LIKE @BarCode) O"& _ 
                "R (UserCode LIKE @UserCode)"
            Me._commandCollection(46).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(46).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(47) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(47).Connection = Me.Connection
            Me._commandCollection(47).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products ORDER BY UserCode"
            Me._commandCollection(47).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(48).Connection = Me.Connection
            Me._commandCollection(48).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products WHERE (ProductID > @PID) ORDER "& _ 
                "BY ProductID DESC"
            Me._commandCollection(48).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(48).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(49) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(49).Connection = Me.Connection
            Me._commandCollection(49).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products ORDER BY ProductID DESC"
            Me._commandCollection(49).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(50) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(50).Connection = Me.Connection
            Me._commandCollection(50).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase, SUM(UnitsInStock)"& _ 
                " AS UnitsInStock"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM       Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UnitsInS"& _ 
                "tock > 0)"
            Me._commandCollection(50).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(51) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(51).Connection = Me.Connection
            Me._commandCollection(51).CommandText = "SELECT   Products.ProductID, Products.BarCode, Products.UserCode, Products.Produc"& _ 
                "tName, Products.ProductName2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ProductName3, Products.ProductName4, "& _ 
                "Products.ProductName5, Products.QuantityTotal, Products.Tax, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.Supplier"& _ 
                "ID, Products.CategoryID, Products.UnitPrice, Products.UnitsInStock, Products.Uni"& _ 
                "tsOnOrder, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.ReorderLevel, Products.Discontinued, Products.Marketi"& _ 
                "ngNO, Products.Picture, Products.UnitPrice2, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.UnitPrice3, Products.UnitPric"& _ 
                "e4, Products.PricePurchase, Products.BigProductID, Products.UnitsOnPurchase, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.Image,"& _ 
                " Products.QuantityPerUnit, Products.QuantityPerUnit2nd, Products.Discount, Produc"& _ 
                "ts.PriceTransport, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Products.PriceFactory, Products.DtoExipDate, Suppliers.Compan"& _ 
                "yName AS Remark" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM      Products INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                Suppliers ON Products.SupplierID = Suppliers.S"& _ 
                "upplierID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Products.UserCode"
            Me._commandCollection(51).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(52) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(52).Connection = Me.Connection
            Me._commandCollection(52).CommandText = "SELECT TOP (1) BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipD"& _ 
                "ate, Image, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, P"& _ 
                "roductID, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Q"& _ 
                "uantityPerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, Supplie"& _ 
                "rID, Tax, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOr"& _ 
                "der, UnitsOnPurchase, UserCode, timestamp FROM Products ORDER BY ProductID DESC"
            Me._commandCollection(52).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(53) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(53).Connection = Me.Connection
            Me._commandCollection(53).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, PricePu"& _ 
                "rchase, UnitPrice, ProductName3, QuantityPerUnit, QuantityPerUnit2nd, Tax)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   (@BarC"& _ 
                "ode,@UserCode,@ProductName,@PricePurchase,@UnitPrice,@ProductName3,@QuantityPer"& _ 
                "Unit,@QuantityPerUnit2nd,@tax)"
            Me._commandCollection(53).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(53).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(54).Connection = Me.Connection
            Me._commandCollection(54).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, PricePu"& _ 
                "rchase, UnitPrice, UnitPrice2, ProductName3, QuantityPerUnit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUnit2nd, Tax)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   (@BarCode,@UserCode,@ProductName,@PricePurchase,@UnitPrice,@UnitPrice2,@"& _ 
                "ProductName3,@QuantityPerUnit,@QuantityPerUnit2nd,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  @tax)"
            Me._commandCollection(54).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(54).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(55).Connection = Me.Connection
            Me._commandCollection(55).CommandText = "INSERT INTO Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                (BarCode, UserCode, ProductName, Product"& _ 
                "Name2, PricePurchase, UnitPrice, ProductName3, QuantityPerUnit, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                QuantityPerUni"& _ 
                "t2nd, Tax)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES   (@BarCode,@UserCode,@ProductName,@ProductName2,@PricePurcha"& _ 
                "se,@UnitPrice,@ProductName3,@QuantityPerUnit,@QuantityPerUnit2nd,"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  @tax)"
            Me._commandCollection(55).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(55).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@tax", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(56) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(56).Connection = Me.Connection
            Me._commandCollection(56).CommandText = "SELECT BarCode, BigProductID, CategoryID, Discontinued, Discount, DtoExipDate, Im"& _ 
                "age, MarketingNO, Picture, PriceFactory, PricePurchase, PriceTransport, ProductI"& _ 
                "D, ProductName, ProductName2, ProductName3, ProductName4, ProductName5, Quantity"& _ 
                "PerUnit, QuantityPerUnit2nd, QuantityTotal, Remark, ReorderLevel, SupplierID, Ta"& _ 
                "x, UnitPrice, UnitPrice2, UnitPrice3, UnitPrice4, UnitsInStock, UnitsOnOrder, Un"& _ 
                "itsOnPurchase, UserCode, timestamp FROM Products ORDER BY BarCode"
            Me._commandCollection(56).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(57) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(57).Connection = Me.Connection
            Me._commandCollection(57).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UnitsInStock = 0)"
            Me._commandCollection(57).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(58) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(58).Connection = Me.Connection
            Me._commandCollection(58).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UnitsInStock > 0)"
            Me._commandCollection(58).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(59) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(59).Connection = Me.Connection
            Me._commandCollection(59).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UnitsInStock < 0)"
            Me._commandCollection(59).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(60) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(60).Connection = Me.Connection
            Me._commandCollection(60).CommandText = "SELECT Image FROM Products WHERE (ProductID = @ProductID)"
            Me._commandCollection(60).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(60).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(61) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(61).Connection = Me.Connection
            Me._commandCollection(61).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "    Products"
            Me._commandCollection(61).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(62) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(62).Connection = Me.Connection
            Me._commandCollection(62).CommandText = "SELECT    sum(UnitsInStock * PricePurchase) AS StockTotal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM       Product"& _ 
                "s"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UnitsInStock > 0)"
            Me._commandCollection(62).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(63) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(63).Connection = Me.Connection
            Me._commandCollection(63).CommandText = "SELECT    SUM(UnitsInStock * PricePurchase) AS StockTotal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM       Product"& _ 
                "s"
            Me._commandCollection(63).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(64) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(64).Connection = Me.Connection
            Me._commandCollection(64).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET PricePurchase = @PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @Or"& _ 
                "iginal_ProductID)"
            Me._commandCollection(64).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(64).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(64).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(65) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(65).Connection = Me.Connection
            Me._commandCollection(65).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET BarCode = ProductID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode = "& _ 
                "UserCode)"
            Me._commandCollection(65).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(66) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(66).Connection = Me.Connection
            Me._commandCollection(66).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          CategoryID = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (CategoryID IS NULL"& _ 
                ")"
            Me._commandCollection(66).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(67) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(67).Connection = Me.Connection
            Me._commandCollection(67).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ProductName5 = @ProductName5"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode = @Orig"& _ 
                "inal_BarCode)"
            Me._commandCollection(67).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(67).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName5", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(67).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(68) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(68).Connection = Me.Connection
            Me._commandCollection(68).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET Discount = 0"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (Discount IS NULL)"
            Me._commandCollection(68).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(69) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(69).Connection = Me.Connection
            Me._commandCollection(69).CommandText = "UPDATE    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              Discount = @Discount, Pro"& _ 
                "ductName3 = @ProductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (ProductID = @Original_ProductID)"
            Me._commandCollection(69).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(69).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Discount", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Discount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(69).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(69).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(70) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(70).Connection = Me.Connection
            Me._commandCollection(70).CommandText = "UPDATE   Products   SET          CategoryID =@CategoryID "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (UserCode = @"& _ 
                "Original_UserCode)"
            Me._commandCollection(70).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(70).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(70).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(71) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(71).Connection = Me.Connection
            Me._commandCollection(71).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UnitsInStock = @UnitsInStock,"& _ 
                " UnitsOnOrder = @UnitsOnOrder"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (ProductID = @Original_ProductID)"
            Me._commandCollection(71).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(71).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(71).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnOrder", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(71).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(72) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(72).Connection = Me.Connection
            Me._commandCollection(72).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET UnitsInStock = @UnitsInStock, UnitsOnPurchase "& _ 
                "= @UnitsOnPurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @Original_ProductID)"
            Me._commandCollection(72).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnPurchase", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnPurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(72).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(73) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(73).Connection = Me.Connection
            Me._commandCollection(73).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          QuantityPerUnit = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (QuantityPerUnit "& _ 
                "= 0)"
            Me._commandCollection(73).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(74) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(74).Connection = Me.Connection
            Me._commandCollection(74).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          QuantityPerUnit2nd = 1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (Quantit"& _ 
                "yPerUnit2nd = 0)"
            Me._commandCollection(74).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(75) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(75).Connection = Me.Connection
            Me._commandCollection(75).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         ReorderLevel = @ReorderLevel, ProductName3 = @P"& _ 
                "roductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (ProductID = @Original_ProductID)"
            Me._commandCollection(75).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ReorderLevel", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "ReorderLevel", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(75).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(76) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(76).Connection = Me.Connection
            Me._commandCollection(76).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ReorderLevel = 0"
            Me._commandCollection(76).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(77) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(77).Connection = Me.Connection
            Me._commandCollection(77).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET ProductName = REPLACE(ProductName, @Produ"& _ 
                "ctName1, @ProductName2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductName LIKE @ProductName3)"
            Me._commandCollection(77).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(77).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName1", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(77).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName2", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(77).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(78) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(78).Connection = Me.Connection
            Me._commandCollection(78).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET UserCode = REPLACE(UserCode, @UserCode1, @Us"& _ 
                "erCode2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (UserCode LIKE @UserCode3)"
            Me._commandCollection(78).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode1", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode2", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(78).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode3", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(79) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(79).Connection = Me.Connection
            Me._commandCollection(79).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET BarCode = REPLACE(BarCode, @UserCode1, @Us"& _ 
                "erCode2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode LIKE @UserCode3)"
            Me._commandCollection(79).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(79).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode1", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(79).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode2", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(79).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode3", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(80) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(80).Connection = Me.Connection
            Me._commandCollection(80).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         UnitPrice = REPLACE(UnitPrice, @P"& _ 
                "rice1, @Price2)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (UnitPrice = @Price1)"
            Me._commandCollection(80).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(80).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price1", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(80).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(81) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(81).Connection = Me.Connection
            Me._commandCollection(81).CommandText = "UPDATE    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              MarketingNO = @MarketingNO"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE     (ProductID = @Original_ProductID)"
            Me._commandCollection(81).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(81).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketingNO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(81).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(82) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(82).Connection = Me.Connection
            Me._commandCollection(82).CommandText = "UPDATE [Products] SET  [UserCode] =  [BarCode]  FROM Products"
            Me._commandCollection(82).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(83) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(83).Connection = Me.Connection
            Me._commandCollection(83).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          BarCode = @BarCode, ProductNa"& _ 
                "me = @ProductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 Produc"& _ 
                "tName3 = @ProductName3, QuantityPerUnit = @QuantityPerUnit, QuantityPerUnit2nd ="& _ 
                " @QuantityPerUnit2nd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode = @Original_UserCode)"
            Me._commandCollection(83).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(83).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(84) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(84).Connection = Me.Connection
            Me._commandCollection(84).CommandText = "UPDATE    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              BarCode = @BarCode, Produc"& _ 
                "tName = @ProductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, Uni"& _ 
                "tPrice2 = @UnitPrice2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ProductName3 = @ProductName3, QuantityPerUnit ="& _ 
                " @QuantityPerUnit, QuantityPerUnit2nd = @QuantityPerUnit2nd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (UserCode = @Original_UserC"& _ 
                "ode)"
            Me._commandCollection(84).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(84).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(85) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(85).Connection = Me.Connection
            Me._commandCollection(85).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UserCode = @UserCode, ProductN"& _ 
                "ame = @ProductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 Produ"& _ 
                "ctName3 = @ProductName3, QuantityPerUnit = @QuantityPerUnit, QuantityPerUnit2nd "& _ 
                "= @QuantityPerUnit2nd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (BarCode = @ORI_BarCode)"
            Me._commandCollection(85).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(85).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORI_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(86) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(86).Connection = Me.Connection
            Me._commandCollection(86).CommandText = "UPDATE    Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET              UserCode = @UserCode, Produc"& _ 
                "tName = @ProductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, Uni"& _ 
                "tPrice2 = @UnitPrice2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      ProductName3 = @ProductName3, QuantityPerUnit ="& _ 
                " @QuantityPerUnit, QuantityPerUnit2nd = @QuantityPerUnit2nd"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (BarCode = @ORI_BarCode)"
            Me._commandCollection(86).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit2nd", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit2nd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(86).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ORI_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(87) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(87).Connection = Me.Connection
            Me._commandCollection(87).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          PricePurchase = @PricePurchase"& _ 
                ", UnitPrice = @UnitPrice, ProductName3 = @ProductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode = @Original_UserCode)"
            Me._commandCollection(87).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(87).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(88) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(88).Connection = Me.Connection
            Me._commandCollection(88).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          PricePurchase = @PricePurchase"& _ 
                ", UnitPrice = @UnitPrice, UnitPrice2 = @UnitPrice2, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 ProductName3 = @ProductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    "& _ 
                "(UserCode= @Original_UserCode)"
            Me._commandCollection(88).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(88).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(89) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(89).Connection = Me.Connection
            Me._commandCollection(89).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UnitsOnOrder = 0, UnitsOnPurcha"& _ 
                "se = 0"
            Me._commandCollection(89).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(90) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(90).Connection = Me.Connection
            Me._commandCollection(90).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         MarketingNO = @MarketingNO"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (Use"& _ 
                "rCode = @UserCode)"
            Me._commandCollection(90).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MarketingNO", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "MarketingNO", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(90).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(91) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(91).Connection = Me.Connection
            Me._commandCollection(91).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET SupplierID = @SupplierID, CategoryID = @Ca"& _ 
                "tegoryID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (BarCode = @Original_BarCode)"
            Me._commandCollection(91).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CategoryID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(91).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(92) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(92).Connection = Me.Connection
            Me._commandCollection(92).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET SupplierID = @SupplierID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (UserCode = @Ori"& _ 
                "ginal_UserCode)"
            Me._commandCollection(92).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(92).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(92).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(93) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(93).Connection = Me.Connection
            Me._commandCollection(93).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          Tax = 0.21"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (Tax = 0)"
            Me._commandCollection(93).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(94) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(94).Connection = Me.Connection
            Me._commandCollection(94).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         UnitPrice = @UnitPrice, ProductNam"& _ 
                "e3 = @ProductName3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (ProductID = @Original_ProductID)"
            Me._commandCollection(94).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(94).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(95) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(95).Connection = Me.Connection
            Me._commandCollection(95).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          BarCode = @BarCode, ProductNa"& _ 
                "me = @ProductName, PricePurchase = @PricePurchase, UnitPrice = @UnitPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 Unit"& _ 
                "Price2 = @UnitPrice2, ProductName3 = @ProductName3, QuantityPerUnit = @QuantityP"& _ 
                "erUnit"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode = @Original_UserCode)"
            Me._commandCollection(95).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PricePurchase", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "PricePurchase", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductName3", Global.System.Data.SqlDbType.NVarChar, 255, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductName3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@QuantityPerUnit", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "QuantityPerUnit", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(95).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(96) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(96).Connection = Me.Connection
            Me._commandCollection(96).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UnitPrice3 = PricePurchase"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (UserCode "& _ 
                "= @Original_UserCode)"
            Me._commandCollection(96).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(96).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UserCode", Global.System.Data.SqlDbType.NVarChar, 128, Global.System.Data.ParameterDirection.Input, 0, 0, "UserCode", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(97) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(97).Connection = Me.Connection
            Me._commandCollection(97).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UnitsInStock = @UnitsInStock,"& _ 
                " UnitsOnOrder = @UnitsOnOrder"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE    (ProductID = @Original_ProductID)"
            Me._commandCollection(97).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsInStock", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsInStock", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitsOnOrder", Global.System.Data.SqlDbType.Float, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitsOnOrder", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(97).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(98) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(98).Connection = Me.Connection
            Me._commandCollection(98).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          BarCode = ProductID"
            Me._commandCollection(98).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(99) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(99).Connection = Me.Connection
            Me._commandCollection(99).CommandText = "UPDATE   Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET          UnitsInStock = 0"
            Me._commandCollection(99).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(100) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(100).Connection = Me.Connection
            Me._commandCollection(100).CommandText = "UPDATE  Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET         UnitPrice2 = @UnitPrice2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE   (Produc"& _ 
                "tID = @Original_ProductID)"
            Me._commandCollection(100).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(100).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice2", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(100).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(101) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(101).Connection = Me.Connection
            Me._commandCollection(101).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET  UnitPrice3 = @UnitPrice3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @O"& _ 
                "riginal_ProductID)"
            Me._commandCollection(101).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(101).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice3", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(101).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(102) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(102).Connection = Me.Connection
            Me._commandCollection(102).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET  UnitPrice4 = @UnitPrice4"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @O"& _ 
                "riginal_ProductID)"
            Me._commandCollection(102).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(102).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice4", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(102).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._commandCollection(103) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(103).Connection = Me.Connection
            Me._commandCollection(103).CommandText = "UPDATE Products"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET   UnitPrice = @UnitPrice"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE (ProductID = @Ori"& _ 
                "ginal_ProductID)"
            Me._commandCollection(103).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(103).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@UnitPrice", Global.System.Data.SqlDbType.Money, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "UnitPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(103).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ProductID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function ScalarQueryPicture(ByVal ProductID As Integer) As Object
            Dim command As Global.System.Data.SqlClient.SqlCommand = Me.CommandCollection(60)
            command.Parameters(0).Value = CType(ProductID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Dim returnValue As Object
            Try 
                returnValue = command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
            If ((returnValue Is Nothing)  _
                        OrElse (returnValue.GetType Is GetType(Global.System.DBNull))) Then
                Return Nothing
            Else
                Return CType(returnValue,Object)
            End If
        End Function
        
    End Class
    
End Namespace
