Option Strict Off
Option Explicit On

Partial Public Class ds_Kyuyo
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub KyuyoMeisaiRowChangeEventHandler(ByVal sender As Object, ByVal e As KyuyoMeisaiRowChangeEvent)
    
    Public Delegate Sub FurikomiMasterRowChangeEventHandler(ByVal sender As Object, ByVal e As FurikomiMasterRowChangeEvent)
    
    Public Delegate Sub FurikomiHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As FurikomiHeaderRowChangeEvent)
    
    Public Delegate Sub DaichoHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoHeaderRowChangeEvent)
    
    Public Delegate Sub DaichoMaster1RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster1RowChangeEvent)
    
    Public Delegate Sub DaichoMaster2RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster2RowChangeEvent)
    
    Public Delegate Sub DaichoMaster4RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster4RowChangeEvent)
    
    Public Delegate Sub DaichoMaster5RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster5RowChangeEvent)
    
    Public Delegate Sub DaichoMaster10RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster10RowChangeEvent)
    
    Public Delegate Sub DaichoMaster3RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster3RowChangeEvent)
    
    Public Delegate Sub DaichoMaster6RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster6RowChangeEvent)
    
    Public Delegate Sub DaichoMaster7RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster7RowChangeEvent)
    
    Public Delegate Sub DaichoMaster9RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster9RowChangeEvent)
    
    Public Delegate Sub DaichoMaster8RowChangeEventHandler(ByVal sender As Object, ByVal e As DaichoMaster8RowChangeEvent)
    
    Public Delegate Sub ShukinTableRowChangeEventHandler(ByVal sender As Object, ByVal e As ShukinTableRowChangeEvent)
    
    Public Delegate Sub KinsyuTableRowChangeEventHandler(ByVal sender As Object, ByVal e As KinsyuTableRowChangeEvent)
    
    Public Delegate Sub NenkanKyuyoShiharaiRowChangeEventHandler(ByVal sender As Object, ByVal e As NenkanKyuyoShiharaiRowChangeEvent)
    
    Public Delegate Sub SyotokuzeiKeisanRowChangeEventHandler(ByVal sender As Object, ByVal e As SyotokuzeiKeisanRowChangeEvent)
    
    Public Delegate Sub GentyoushuboRowChangeEventHandler(ByVal sender As Object, ByVal e As GentyoushuboRowChangeEvent)
    
    Public Delegate Sub SanteiKisoTableRowChangeEventHandler(ByVal sender As Object, ByVal e As SanteiKisoTableRowChangeEvent)
    
    Public Delegate Sub _GenTyoushuboRowChangeEventHandler(ByVal sender As Object, ByVal e As _GenTyoushuboRowChangeEvent)
    
    Public Delegate Sub GenTyoushuHyo_2RowChangeEventHandler(ByVal sender As Object, ByVal e As GenTyoushuHyo_2RowChangeEvent)
    
    Public Delegate Sub NenkanKyuyoShiharai1RowChangeEventHandler(ByVal sender As Object, ByVal e As NenkanKyuyoShiharai1RowChangeEvent)
    
    Partial Public Class GenTyoushuHyo_2RowChangeEvent
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GenTyoushuHyo_2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GenTyoushuHyo_2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NenkanKyuyoShiharai1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As NenkanKyuyoShiharai1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As NenkanKyuyoShiharai1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As NenkanKyuyoShiharai1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
