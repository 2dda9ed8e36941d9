'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableSingleMachine As SingleMachineDataTable
    
    Private tableSequencer As SequencerDataTable
    
    Private tableFlowShopJobs As FlowShopJobsDataTable
    
    Private tableFlowShopMachines As FlowShopMachinesDataTable
    
    Private tableFlowShopMean As FlowShopMeanDataTable
    
    Private tableFlowShopVariance As FlowShopVarianceDataTable
    
    Private tableParallelMachine As ParallelMachineDataTable
    
    Private tablePMSequences As PMSequencesDataTable
    
    Private tableJobShopSequences As JobShopSequencesDataTable
    
    Private tableJobShopRoutings As JobShopRoutingsDataTable
    
    Private tableJobShopVariance As JobShopVarianceDataTable
    
    Private tableJobShopMean As JobShopMeanDataTable
    
    Private tableFlowShopDistribution As FlowShopDistributionDataTable
    
    Private tableJobShopDistribution As JobShopDistributionDataTable
    
    Private tableEmpiricalDistributionTable As EmpiricalDistributionTableDataTable
    
    Private tableTempDistributionTable As TempDistributionTableDataTable
    
    Private relationFK_FlowShopMachines_FlowShopMean As Global.System.Data.DataRelation
    
    Private relationFK_FlowShopMachines_FlowShopVariance As Global.System.Data.DataRelation
    
    Private relationFK_ParallelMachine_PMSequences As Global.System.Data.DataRelation
    
    Private relationFK_JobShopSequences_JobShopVariance As Global.System.Data.DataRelation
    
    Private relationFK_JobShopSequences_JobShopMean As Global.System.Data.DataRelation
    
    Private relationFK_FlowShopMachines_FlowShopDistribution As Global.System.Data.DataRelation
    
    Private relationFK_JobShopSequences_JobShopDistribution As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SingleMachine")) Is Nothing) Then
                MyBase.Tables.Add(New SingleMachineDataTable(ds.Tables("SingleMachine")))
            End If
            If (Not (ds.Tables("Sequencer")) Is Nothing) Then
                MyBase.Tables.Add(New SequencerDataTable(ds.Tables("Sequencer")))
            End If
            If (Not (ds.Tables("FlowShopJobs")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopJobsDataTable(ds.Tables("FlowShopJobs")))
            End If
            If (Not (ds.Tables("FlowShopMachines")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopMachinesDataTable(ds.Tables("FlowShopMachines")))
            End If
            If (Not (ds.Tables("FlowShopMean")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopMeanDataTable(ds.Tables("FlowShopMean")))
            End If
            If (Not (ds.Tables("FlowShopVariance")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopVarianceDataTable(ds.Tables("FlowShopVariance")))
            End If
            If (Not (ds.Tables("ParallelMachine")) Is Nothing) Then
                MyBase.Tables.Add(New ParallelMachineDataTable(ds.Tables("ParallelMachine")))
            End If
            If (Not (ds.Tables("PMSequences")) Is Nothing) Then
                MyBase.Tables.Add(New PMSequencesDataTable(ds.Tables("PMSequences")))
            End If
            If (Not (ds.Tables("JobShopSequences")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopSequencesDataTable(ds.Tables("JobShopSequences")))
            End If
            If (Not (ds.Tables("JobShopRoutings")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopRoutingsDataTable(ds.Tables("JobShopRoutings")))
            End If
            If (Not (ds.Tables("JobShopVariance")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopVarianceDataTable(ds.Tables("JobShopVariance")))
            End If
            If (Not (ds.Tables("JobShopMean")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopMeanDataTable(ds.Tables("JobShopMean")))
            End If
            If (Not (ds.Tables("FlowShopDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopDistributionDataTable(ds.Tables("FlowShopDistribution")))
            End If
            If (Not (ds.Tables("JobShopDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopDistributionDataTable(ds.Tables("JobShopDistribution")))
            End If
            If (Not (ds.Tables("EmpiricalDistributionTable")) Is Nothing) Then
                MyBase.Tables.Add(New EmpiricalDistributionTableDataTable(ds.Tables("EmpiricalDistributionTable")))
            End If
            If (Not (ds.Tables("TempDistributionTable")) Is Nothing) Then
                MyBase.Tables.Add(New TempDistributionTableDataTable(ds.Tables("TempDistributionTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SingleMachine() As SingleMachineDataTable
        Get
            Return Me.tableSingleMachine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sequencer() As SequencerDataTable
        Get
            Return Me.tableSequencer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlowShopJobs() As FlowShopJobsDataTable
        Get
            Return Me.tableFlowShopJobs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlowShopMachines() As FlowShopMachinesDataTable
        Get
            Return Me.tableFlowShopMachines
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlowShopMean() As FlowShopMeanDataTable
        Get
            Return Me.tableFlowShopMean
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlowShopVariance() As FlowShopVarianceDataTable
        Get
            Return Me.tableFlowShopVariance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParallelMachine() As ParallelMachineDataTable
        Get
            Return Me.tableParallelMachine
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PMSequences() As PMSequencesDataTable
        Get
            Return Me.tablePMSequences
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobShopSequences() As JobShopSequencesDataTable
        Get
            Return Me.tableJobShopSequences
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobShopRoutings() As JobShopRoutingsDataTable
        Get
            Return Me.tableJobShopRoutings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobShopVariance() As JobShopVarianceDataTable
        Get
            Return Me.tableJobShopVariance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobShopMean() As JobShopMeanDataTable
        Get
            Return Me.tableJobShopMean
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlowShopDistribution() As FlowShopDistributionDataTable
        Get
            Return Me.tableFlowShopDistribution
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property JobShopDistribution() As JobShopDistributionDataTable
        Get
            Return Me.tableJobShopDistribution
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EmpiricalDistributionTable() As EmpiricalDistributionTableDataTable
        Get
            Return Me.tableEmpiricalDistributionTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TempDistributionTable() As TempDistributionTableDataTable
        Get
            Return Me.tableTempDistributionTable
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("SingleMachine")) Is Nothing) Then
                MyBase.Tables.Add(New SingleMachineDataTable(ds.Tables("SingleMachine")))
            End If
            If (Not (ds.Tables("Sequencer")) Is Nothing) Then
                MyBase.Tables.Add(New SequencerDataTable(ds.Tables("Sequencer")))
            End If
            If (Not (ds.Tables("FlowShopJobs")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopJobsDataTable(ds.Tables("FlowShopJobs")))
            End If
            If (Not (ds.Tables("FlowShopMachines")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopMachinesDataTable(ds.Tables("FlowShopMachines")))
            End If
            If (Not (ds.Tables("FlowShopMean")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopMeanDataTable(ds.Tables("FlowShopMean")))
            End If
            If (Not (ds.Tables("FlowShopVariance")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopVarianceDataTable(ds.Tables("FlowShopVariance")))
            End If
            If (Not (ds.Tables("ParallelMachine")) Is Nothing) Then
                MyBase.Tables.Add(New ParallelMachineDataTable(ds.Tables("ParallelMachine")))
            End If
            If (Not (ds.Tables("PMSequences")) Is Nothing) Then
                MyBase.Tables.Add(New PMSequencesDataTable(ds.Tables("PMSequences")))
            End If
            If (Not (ds.Tables("JobShopSequences")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopSequencesDataTable(ds.Tables("JobShopSequences")))
            End If
            If (Not (ds.Tables("JobShopRoutings")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopRoutingsDataTable(ds.Tables("JobShopRoutings")))
            End If
            If (Not (ds.Tables("JobShopVariance")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopVarianceDataTable(ds.Tables("JobShopVariance")))
            End If
            If (Not (ds.Tables("JobShopMean")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopMeanDataTable(ds.Tables("JobShopMean")))
            End If
            If (Not (ds.Tables("FlowShopDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New FlowShopDistributionDataTable(ds.Tables("FlowShopDistribution")))
            End If
            If (Not (ds.Tables("JobShopDistribution")) Is Nothing) Then
                MyBase.Tables.Add(New JobShopDistributionDataTable(ds.Tables("JobShopDistribution")))
            End If
            If (Not (ds.Tables("EmpiricalDistributionTable")) Is Nothing) Then
                MyBase.Tables.Add(New EmpiricalDistributionTableDataTable(ds.Tables("EmpiricalDistributionTable")))
            End If
            If (Not (ds.Tables("TempDistributionTable")) Is Nothing) Then
                MyBase.Tables.Add(New TempDistributionTableDataTable(ds.Tables("TempDistributionTable")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSingleMachine = CType(MyBase.Tables("SingleMachine"),SingleMachineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSingleMachine) Is Nothing) Then
                Me.tableSingleMachine.InitVars
            End If
        End If
        Me.tableSequencer = CType(MyBase.Tables("Sequencer"),SequencerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSequencer) Is Nothing) Then
                Me.tableSequencer.InitVars
            End If
        End If
        Me.tableFlowShopJobs = CType(MyBase.Tables("FlowShopJobs"),FlowShopJobsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlowShopJobs) Is Nothing) Then
                Me.tableFlowShopJobs.InitVars
            End If
        End If
        Me.tableFlowShopMachines = CType(MyBase.Tables("FlowShopMachines"),FlowShopMachinesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlowShopMachines) Is Nothing) Then
                Me.tableFlowShopMachines.InitVars
            End If
        End If
        Me.tableFlowShopMean = CType(MyBase.Tables("FlowShopMean"),FlowShopMeanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlowShopMean) Is Nothing) Then
                Me.tableFlowShopMean.InitVars
            End If
        End If
        Me.tableFlowShopVariance = CType(MyBase.Tables("FlowShopVariance"),FlowShopVarianceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlowShopVariance) Is Nothing) Then
                Me.tableFlowShopVariance.InitVars
            End If
        End If
        Me.tableParallelMachine = CType(MyBase.Tables("ParallelMachine"),ParallelMachineDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParallelMachine) Is Nothing) Then
                Me.tableParallelMachine.InitVars
            End If
        End If
        Me.tablePMSequences = CType(MyBase.Tables("PMSequences"),PMSequencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePMSequences) Is Nothing) Then
                Me.tablePMSequences.InitVars
            End If
        End If
        Me.tableJobShopSequences = CType(MyBase.Tables("JobShopSequences"),JobShopSequencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobShopSequences) Is Nothing) Then
                Me.tableJobShopSequences.InitVars
            End If
        End If
        Me.tableJobShopRoutings = CType(MyBase.Tables("JobShopRoutings"),JobShopRoutingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobShopRoutings) Is Nothing) Then
                Me.tableJobShopRoutings.InitVars
            End If
        End If
        Me.tableJobShopVariance = CType(MyBase.Tables("JobShopVariance"),JobShopVarianceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobShopVariance) Is Nothing) Then
                Me.tableJobShopVariance.InitVars
            End If
        End If
        Me.tableJobShopMean = CType(MyBase.Tables("JobShopMean"),JobShopMeanDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobShopMean) Is Nothing) Then
                Me.tableJobShopMean.InitVars
            End If
        End If
        Me.tableFlowShopDistribution = CType(MyBase.Tables("FlowShopDistribution"),FlowShopDistributionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFlowShopDistribution) Is Nothing) Then
                Me.tableFlowShopDistribution.InitVars
            End If
        End If
        Me.tableJobShopDistribution = CType(MyBase.Tables("JobShopDistribution"),JobShopDistributionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableJobShopDistribution) Is Nothing) Then
                Me.tableJobShopDistribution.InitVars
            End If
        End If
        Me.tableEmpiricalDistributionTable = CType(MyBase.Tables("EmpiricalDistributionTable"),EmpiricalDistributionTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmpiricalDistributionTable) Is Nothing) Then
                Me.tableEmpiricalDistributionTable.InitVars
            End If
        End If
        Me.tableTempDistributionTable = CType(MyBase.Tables("TempDistributionTable"),TempDistributionTableDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTempDistributionTable) Is Nothing) Then
                Me.tableTempDistributionTable.InitVars
            End If
        End If
        Me.relationFK_FlowShopMachines_FlowShopMean = Me.Relations("FK_FlowShopMachines_FlowShopMean")
        Me.relationFK_FlowShopMachines_FlowShopVariance = Me.Relations("FK_FlowShopMachines_FlowShopVariance")
        Me.relationFK_ParallelMachine_PMSequences = Me.Relations("FK_ParallelMachine_PMSequences")
        Me.relationFK_JobShopSequences_JobShopVariance = Me.Relations("FK_JobShopSequences_JobShopVariance")
        Me.relationFK_JobShopSequences_JobShopMean = Me.Relations("FK_JobShopSequences_JobShopMean")
        Me.relationFK_FlowShopMachines_FlowShopDistribution = Me.Relations("FK_FlowShopMachines_FlowShopDistribution")
        Me.relationFK_JobShopSequences_JobShopDistribution = Me.Relations("FK_JobShopSequences_JobShopDistribution")
    End Sub
    
End Class
