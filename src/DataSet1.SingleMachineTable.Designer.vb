Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSingleMachine = New SingleMachineDataTable()
        MyBase.Tables.Add(Me.tableSingleMachine)
        Me.tableSequencer = New SequencerDataTable()
        MyBase.Tables.Add(Me.tableSequencer)
        Me.tableFlowShopJobs = New FlowShopJobsDataTable()
        MyBase.Tables.Add(Me.tableFlowShopJobs)
        Me.tableFlowShopMachines = New FlowShopMachinesDataTable()
        MyBase.Tables.Add(Me.tableFlowShopMachines)
        Me.tableFlowShopMean = New FlowShopMeanDataTable()
        MyBase.Tables.Add(Me.tableFlowShopMean)
        Me.tableFlowShopVariance = New FlowShopVarianceDataTable()
        MyBase.Tables.Add(Me.tableFlowShopVariance)
        Me.tableParallelMachine = New ParallelMachineDataTable()
        MyBase.Tables.Add(Me.tableParallelMachine)
        Me.tablePMSequences = New PMSequencesDataTable()
        MyBase.Tables.Add(Me.tablePMSequences)
        Me.tableJobShopSequences = New JobShopSequencesDataTable()
        MyBase.Tables.Add(Me.tableJobShopSequences)
        Me.tableJobShopRoutings = New JobShopRoutingsDataTable()
        MyBase.Tables.Add(Me.tableJobShopRoutings)
        Me.tableJobShopVariance = New JobShopVarianceDataTable()
        MyBase.Tables.Add(Me.tableJobShopVariance)
        Me.tableJobShopMean = New JobShopMeanDataTable()
        MyBase.Tables.Add(Me.tableJobShopMean)
        Me.tableFlowShopDistribution = New FlowShopDistributionDataTable()
        MyBase.Tables.Add(Me.tableFlowShopDistribution)
        Me.tableJobShopDistribution = New JobShopDistributionDataTable()
        MyBase.Tables.Add(Me.tableJobShopDistribution)
        Me.tableEmpiricalDistributionTable = New EmpiricalDistributionTableDataTable()
        MyBase.Tables.Add(Me.tableEmpiricalDistributionTable)
        Me.tableTempDistributionTable = New TempDistributionTableDataTable()
        MyBase.Tables.Add(Me.tableTempDistributionTable)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FlowShopMachines_FlowShopMean", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopMean.MachineColumn})
        Me.tableFlowShopMean.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FlowShopMachines_FlowShopVariance", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopVariance.MachineColumn})
        Me.tableFlowShopVariance.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_ParallelMachine_PMSequences", New Global.System.Data.DataColumn() {Me.tablePMSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableParallelMachine.AssignmentColumn})
        Me.tableParallelMachine.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_JobShopSequences_JobShopVariance", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopVariance.MachineColumn})
        Me.tableJobShopVariance.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_JobShopSequences_JobShopMean", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopMean.MachineColumn})
        Me.tableJobShopMean.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_FlowShopMachines_FlowShopDistribution", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopDistribution.MachineColumn})
        Me.tableFlowShopDistribution.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("FK_JobShopSequences_JobShopDistribution", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopDistribution.MachineColumn})
        Me.tableJobShopDistribution.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationFK_FlowShopMachines_FlowShopMean = New Global.System.Data.DataRelation("FK_FlowShopMachines_FlowShopMean", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopMean.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_FlowShopMachines_FlowShopMean)
        Me.relationFK_FlowShopMachines_FlowShopVariance = New Global.System.Data.DataRelation("FK_FlowShopMachines_FlowShopVariance", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopVariance.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_FlowShopMachines_FlowShopVariance)
        Me.relationFK_ParallelMachine_PMSequences = New Global.System.Data.DataRelation("FK_ParallelMachine_PMSequences", New Global.System.Data.DataColumn() {Me.tablePMSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableParallelMachine.AssignmentColumn}, false)
        Me.Relations.Add(Me.relationFK_ParallelMachine_PMSequences)
        Me.relationFK_JobShopSequences_JobShopVariance = New Global.System.Data.DataRelation("FK_JobShopSequences_JobShopVariance", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopVariance.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_JobShopSequences_JobShopVariance)
        Me.relationFK_JobShopSequences_JobShopMean = New Global.System.Data.DataRelation("FK_JobShopSequences_JobShopMean", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopMean.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_JobShopSequences_JobShopMean)
        Me.relationFK_FlowShopMachines_FlowShopDistribution = New Global.System.Data.DataRelation("FK_FlowShopMachines_FlowShopDistribution", New Global.System.Data.DataColumn() {Me.tableFlowShopMachines.NameColumn}, New Global.System.Data.DataColumn() {Me.tableFlowShopDistribution.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_FlowShopMachines_FlowShopDistribution)
        Me.relationFK_JobShopSequences_JobShopDistribution = New Global.System.Data.DataRelation("FK_JobShopSequences_JobShopDistribution", New Global.System.Data.DataColumn() {Me.tableJobShopSequences.MachineColumn}, New Global.System.Data.DataColumn() {Me.tableJobShopDistribution.MachineColumn}, false)
        Me.Relations.Add(Me.relationFK_JobShopSequences_JobShopDistribution)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSingleMachine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSequencer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFlowShopJobs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFlowShopMachines() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFlowShopMean() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFlowShopVariance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeParallelMachine() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePMSequences() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobShopSequences() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobShopRoutings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobShopVariance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobShopMean() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeFlowShopDistribution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeJobShopDistribution() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmpiricalDistributionTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTempDistributionTable() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SingleMachineDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPosition As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnMean As Global.System.Data.DataColumn
        
        Private columnVariance As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnDue As Global.System.Data.DataColumn
        
        Private columnLambda As Global.System.Data.DataColumn
        
        Private columnDistribution As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SingleMachine"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MeanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LambdaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLambda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistributionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistribution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SingleMachineRow
            Get
                Return CType(Me.Rows(index),SingleMachineRow)
            End Get
        End Property
        
        Public Event SingleMachineRowChanging As SingleMachineRowChangeEventHandler
        
        Public Event SingleMachineRowChanged As SingleMachineRowChangeEventHandler
        
        Public Event SingleMachineRowDeleting As SingleMachineRowChangeEventHandler
        
        Public Event SingleMachineRowDeleted As SingleMachineRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSingleMachineRow(ByVal row As SingleMachineRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSingleMachineRow(ByVal Position As Integer, ByVal Name As String, ByVal Mean As Double, ByVal Variance As Double, ByVal Weight As Double, ByVal Due As Double, ByVal Lambda As Double, ByVal Distribution As String) As SingleMachineRow
            Dim rowSingleMachineRow As SingleMachineRow = CType(Me.NewRow,SingleMachineRow)
            Dim columnValuesArray() As Object = New Object() {Position, Name, Mean, Variance, Weight, Due, Lambda, Distribution}
            rowSingleMachineRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSingleMachineRow)
            Return rowSingleMachineRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByName(ByVal Name As String) As SingleMachineRow
            Return CType(Me.Rows.Find(New Object() {Name}),SingleMachineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SingleMachineDataTable = CType(MyBase.Clone,SingleMachineDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SingleMachineDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPosition = MyBase.Columns("Position")
            Me.columnName = MyBase.Columns("Name")
            Me.columnMean = MyBase.Columns("Mean")
            Me.columnVariance = MyBase.Columns("Variance")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnDue = MyBase.Columns("Due")
            Me.columnLambda = MyBase.Columns("Lambda")
            Me.columnDistribution = MyBase.Columns("Distribution")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPosition = New Global.System.Data.DataColumn("Position", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosition)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnMean = New Global.System.Data.DataColumn("Mean", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMean)
            Me.columnVariance = New Global.System.Data.DataColumn("Variance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariance)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnDue = New Global.System.Data.DataColumn("Due", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDue)
            Me.columnLambda = New Global.System.Data.DataColumn("Lambda", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLambda)
            Me.columnDistribution = New Global.System.Data.DataColumn("Distribution", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistribution)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnName}, true))
            Me.columnName.AllowDBNull = false
            Me.columnName.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSingleMachineRow() As SingleMachineRow
            Return CType(Me.NewRow,SingleMachineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SingleMachineRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SingleMachineRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SingleMachineRowChangedEvent) Is Nothing) Then
                RaiseEvent SingleMachineRowChanged(Me, New SingleMachineRowChangeEvent(CType(e.Row,SingleMachineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SingleMachineRowChangingEvent) Is Nothing) Then
                RaiseEvent SingleMachineRowChanging(Me, New SingleMachineRowChangeEvent(CType(e.Row,SingleMachineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SingleMachineRowDeletedEvent) Is Nothing) Then
                RaiseEvent SingleMachineRowDeleted(Me, New SingleMachineRowChangeEvent(CType(e.Row,SingleMachineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SingleMachineRowDeletingEvent) Is Nothing) Then
                RaiseEvent SingleMachineRowDeleting(Me, New SingleMachineRowChangeEvent(CType(e.Row,SingleMachineRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSingleMachineRow(ByVal row As SingleMachineRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
