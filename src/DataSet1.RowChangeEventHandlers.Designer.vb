Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub EmpiricalDistributionTableRowChangeEventHandler(ByVal sender As Object, ByVal e As EmpiricalDistributionTableRowChangeEvent)
    
    Public Delegate Sub FlowShopDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As FlowShopDistributionRowChangeEvent)
    
    Public Delegate Sub FlowShopJobsRowChangeEventHandler(ByVal sender As Object, ByVal e As FlowShopJobsRowChangeEvent)
    
    Public Delegate Sub FlowShopMachinesRowChangeEventHandler(ByVal sender As Object, ByVal e As FlowShopMachinesRowChangeEvent)
    
    Public Delegate Sub FlowShopMeanRowChangeEventHandler(ByVal sender As Object, ByVal e As FlowShopMeanRowChangeEvent)
    
    Public Delegate Sub FlowShopVarianceRowChangeEventHandler(ByVal sender As Object, ByVal e As FlowShopVarianceRowChangeEvent)
    
    Public Delegate Sub JobShopDistributionRowChangeEventHandler(ByVal sender As Object, ByVal e As JobShopDistributionRowChangeEvent)
    
    Public Delegate Sub JobShopMeanRowChangeEventHandler(ByVal sender As Object, ByVal e As JobShopMeanRowChangeEvent)
    
    Public Delegate Sub JobShopRoutingsRowChangeEventHandler(ByVal sender As Object, ByVal e As JobShopRoutingsRowChangeEvent)
    
    Public Delegate Sub JobShopSequencesRowChangeEventHandler(ByVal sender As Object, ByVal e As JobShopSequencesRowChangeEvent)
    
    Public Delegate Sub JobShopVarianceRowChangeEventHandler(ByVal sender As Object, ByVal e As JobShopVarianceRowChangeEvent)
    
    Public Delegate Sub PMSequencesRowChangeEventHandler(ByVal sender As Object, ByVal e As PMSequencesRowChangeEvent)
    
    Public Delegate Sub ParallelMachineRowChangeEventHandler(ByVal sender As Object, ByVal e As ParallelMachineRowChangeEvent)
    
    Public Delegate Sub SequencerRowChangeEventHandler(ByVal sender As Object, ByVal e As SequencerRowChangeEvent)
    
    Public Delegate Sub SingleMachineRowChangeEventHandler(ByVal sender As Object, ByVal e As SingleMachineRowChangeEvent)
    
    Public Delegate Sub TempDistributionTableRowChangeEventHandler(ByVal sender As Object, ByVal e As TempDistributionTableRowChangeEvent)
    
    Partial Public Class EmpiricalDistributionTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As EmpiricalDistributionTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As EmpiricalDistributionTableRow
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TempDistributionTableRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TempDistributionTableRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TempDistributionTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TempDistributionTableRow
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
