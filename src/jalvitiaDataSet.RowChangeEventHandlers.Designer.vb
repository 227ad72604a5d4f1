Option Strict Off
Option Explicit On

Partial Public Class jalvitiaDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomersRowChangeEvent)
    
    Public Delegate Sub Products1RowChangeEventHandler(ByVal sender As Object, ByVal e As Products1RowChangeEvent)
    
    Public Delegate Sub Products11RowChangeEventHandler(ByVal sender As Object, ByVal e As Products11RowChangeEvent)
    
    Public Delegate Sub ProductsRemoteRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRemoteRowChangeEvent)
    
    Public Delegate Sub ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRowChangeEvent)
    
    Public Delegate Sub RemoteStrsRowChangeEventHandler(ByVal sender As Object, ByVal e As RemoteStrsRowChangeEvent)
    
    Public Delegate Sub SuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As SuppliersRowChangeEvent)
    
    Public Delegate Sub Sys_log_All1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log_All1RowChangeEvent)
    
    Public Delegate Sub Sys_log_AllRowChangeEventHandler(ByVal sender As Object, ByVal e As Sys_log_AllRowChangeEvent)
    
End Class
