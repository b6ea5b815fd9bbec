Option Strict Off
Option Explicit On

Namespace Astra2008
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HousesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHouseInSignRows() As HouseInSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEUALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")) Is Nothing) Then
                Return New HouseInSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEUALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),HouseInSignRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetObjectInHouseRows() As ObjectInHouseRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")) Is Nothing) Then
                Return New ObjectInHouseRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEYALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),ObjectInHouseRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class HousesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow As HousesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As HousesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._rowAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As HousesRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class InterpretationsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idObject1Store As Global.System.Data.DataColumn

        Private _idObject2Store As Global.System.Data.DataColumn

        Private _idAspectStore As Global.System.Data.DataColumn

        Private _typeStore As Global.System.Data.DataColumn

        Private _argumentStore As Global.System.Data.DataColumn

        Private _interpretationStore As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMA")
            Me.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB0AGUAbQBwAHUAcgBpAC4AbwByAGcALwBBAHMAdAByAGEARABCAC4AeABzAGQA")
            Me.BeginInit()
            Me.InitColumns()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.BindColumns()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDObject1Column() As Global.System.Data.DataColumn
            Get
                Return Me._idObject1Store
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDObject2Column() As Global.System.Data.DataColumn
            Get
                Return Me._idObject2Store
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDAspectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idAspectStore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeStore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ArgumentColumn() As Global.System.Data.DataColumn
            Get
                Return Me._argumentStore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property InterpretationColumn() As Global.System.Data.DataColumn
            Get
                Return Me._interpretationStore
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Default ReadOnly Property Item(ByVal index As Integer) As InterpretationsRow
            Get
                Return CType(Me.Rows(index), InterpretationsRow)
            End Get
        End Property

        Public Event InterpretationsRowChanging As InterpretationsRowChangeEventHandler

        Public Event InterpretationsRowChanged As InterpretationsRowChangeEventHandler

        Public Event InterpretationsRowDeleting As InterpretationsRowChangeEventHandler

        Public Event InterpretationsRowDeleted As InterpretationsRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overloads Sub AddInterpretationsRow(ByVal row As InterpretationsRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overloads Function AddInterpretationsRow(ByVal _parentObjectsRowBy_B1F6C0D0_D288_11D3_A293_00105A1F9B8A_ As ObjectsRow, ByVal _parentObjectsRowBy_B1F6C0D1_D288_11D3_A293_00105A1F9B8A_ As ObjectsRow, ByVal _parentAspectsRowBy_B1F6C0CD_D288_11D3_A293_00105A1F9B8A_ As AspectsRow, ByVal Type As Byte, ByVal Argument As Integer, ByVal Interpretation As String) As InterpretationsRow
            Dim rowInterpretationsRow As InterpretationsRow = CType(Me.NewRow, InterpretationsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, Nothing, Type, Argument, Interpretation}
            If (Not (_parentObjectsRowBy_B1F6C0D0_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(0) = _parentObjectsRowBy_B1F6C0D0_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            If (Not (_parentObjectsRowBy_B1F6C0D1_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(1) = _parentObjectsRowBy_B1F6C0D1_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            If (Not (_parentAspectsRowBy_B1F6C0CD_D288_11D3_A293_00105A1F9B8A_) Is Nothing) Then
                columnValuesArray(2) = _parentAspectsRowBy_B1F6C0CD_D288_11D3_A293_00105A1F9B8A_(0)
            End If
            rowInterpretationsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInterpretationsRow)
            Return rowInterpretationsRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Function FindByIDObject1IDObject2IDAspectType(ByVal IDObject1 As Integer, ByVal IDObject2 As Integer, ByVal IDAspect As Integer, ByVal Type As Byte) As InterpretationsRow
            Return CType(Me.Rows.Find(New Object() {IDObject1, IDObject2, IDAspect, Type}), InterpretationsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InterpretationsDataTable = CType(MyBase.Clone, InterpretationsDataTable)
            cln.BindColumns()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InterpretationsDataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Friend Sub BindColumns()
            Me._idObject1Store = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADEA"))
            Me._idObject2Store = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADIA"))
            Me._idAspectStore = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="))
            Me._typeStore = MyBase.Columns(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="))
            Me._argumentStore = MyBase.Columns(My.Resources.ARGUMENT)
            Me._interpretationStore = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAA=="))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Private Sub InitColumns()
            Me._idObject1Store = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADEA"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idObject1Store)
            Me._idObject2Store = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADIA"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idObject2Store)
            Me._idAspectStore = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._idAspectStore)
            Me._typeStore = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._typeStore)
            Me._argumentStore = New Global.System.Data.DataColumn(My.Resources.ARGUMENT, GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._argumentStore)
            Me._interpretationStore = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._interpretationStore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringHelpers.DecodeBase64Text("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idObject1Store, Me._idObject2Store, Me._idAspectStore, Me._typeStore}, True))
            Me._idObject1Store.AllowDBNull = False
            Me._idObject2Store.AllowDBNull = False
            Me._idAspectStore.AllowDBNull = False
            Me._typeStore.AllowDBNull = False
            Me._interpretationStore.MaxLength = 536870910
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Function NewInterpretationsRow() As InterpretationsRow
            Return CType(Me.NewRow, InterpretationsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InterpretationsRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InterpretationsRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.InterpretationsRowChangedEvent) Is Nothing) Then
                RaiseEvent InterpretationsRowChanged(Me, New InterpretationsRowChangeEvent(CType(e.Row, InterpretationsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.InterpretationsRowChangingEvent) Is Nothing) Then
                RaiseEvent InterpretationsRowChanging(Me, New InterpretationsRowChangeEvent(CType(e.Row, InterpretationsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.InterpretationsRowDeletedEvent) Is Nothing) Then
                RaiseEvent InterpretationsRowDeleted(Me, New InterpretationsRowChangeEvent(CType(e.Row, InterpretationsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.InterpretationsRowDeletingEvent) Is Nothing) Then
                RaiseEvent InterpretationsRowDeleting(Me, New InterpretationsRowChangeEvent(CType(e.Row, InterpretationsRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Sub RemoveInterpretationsRow(ByVal row As InterpretationsRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
         Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AstraDB = New AstraDB
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB3AHcAdwAuAHcAMwAuAG8AcgBnAC8AMgAwADAAMQAvAFgATQBMAFMAYwBoAGUAbQBhAA==")
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = StringHelpers.DecodeBase64Text("dQByAG4AOgBzAGMAaABlAG0AYQBzAC0AbQBpAGMAcgBvAHMAbwBmAHQALQBjAG8AbQA6AHgAbQBsAC0AZABpAGYAZgBnAHIAYQBtAC0AdgAxAA==")
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = My.Resources.NAMESPACE_ATTRIBUTE
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = My.Resources.TABLE_TYPE_NAME_ATTRIBUTE
            attribute2.FixedValue = StringHelpers.DecodeBase64Text("SQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMARABhAHQAYQBUAGEAYgBsAGUA")
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class InterpretationsRow
        Inherits Global.System.Data.DataRow

        Private _interpretationsTable As InterpretationsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._interpretationsTable = CType(Me.Table, InterpretationsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDObject1() As Integer
            Get
                Return CType(Me(Me._interpretationsTable.IDObject1Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me._interpretationsTable.IDObject1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDObject2() As Integer
            Get
                Return CType(Me(Me._interpretationsTable.IDObject2Column), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me._interpretationsTable.IDObject2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDAspect() As Integer
            Get
                Return CType(Me(Me._interpretationsTable.IDAspectColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me._interpretationsTable.IDAspectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As Byte
            Get
                Return CType(Me(Me._interpretationsTable.TypeColumn), Byte)
            End Get
            Set(ByVal value As Byte)
                Me(Me._interpretationsTable.TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Argument() As Integer
            Get
                Try
                    Return CType(Me(Me._interpretationsTable.ArgumentColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAHIAZwB1AG0AZQBuAHQAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._interpretationsTable.ArgumentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Interpretation() As String
            Get
                Try
                    Return CType(Me(Me._interpretationsTable.InterpretationColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG4AdABlAHIAcAByAGUAdABhAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcASQBuAHQAZQByAHAAcgBlAHQAYQB0AGkAbwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._interpretationsTable.InterpretationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ObjectsRowBy_B1F6C0D0_D288_11D3_A293_00105A1F9B8A_() As ObjectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADAALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))), ObjectsRow)
            End Get
            Set(ByVal value As ObjectsRow)
                Me.SetParentRow(value, Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADAALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _ObjectsRowBy_B1F6C0D1_D288_11D3_A293_00105A1F9B8A_() As ObjectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))), ObjectsRow)
            End Get
            Set(ByVal value As ObjectsRow)
                Me.SetParentRow(value, Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADEALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AspectsRow() As AspectsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEQALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))), AspectsRow)
            End Get
            Set(ByVal value As AspectsRow)
                Me.SetParentRow(value, Me.Table.ParentRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABDAEQALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")))
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsArgumentNull() As Boolean
            Return Me.IsNull(Me._interpretationsTable.ArgumentColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetArgumentNull()
            Me(Me._interpretationsTable.ArgumentColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsInterpretationNull() As Boolean
            Return Me.IsNull(Me._interpretationsTable.InterpretationColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetInterpretationNull()
            Me(Me._interpretationsTable.InterpretationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class InterpretationsRowChangeEvent
        Inherits Global.System.EventArgs

        Private _changedRow As InterpretationsRow

        Private _rowAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As InterpretationsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me._changedRow = row
            Me._rowAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As InterpretationsRow
            Get
                Return Me._changedRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._rowAction
            End Get
        End Property
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(), Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class MyHeadersDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private _idObject1Column As Global.System.Data.DataColumn

        Private _idObject2Column As Global.System.Data.DataColumn

        Private _idAspectColumn As Global.System.Data.DataColumn

        Private _typeColumn As Global.System.Data.DataColumn

        Private _argumentColumn As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
           Public Sub New()
            MyBase.New()
            Me.TableName = StringHelpers.DecodeBase64Text("TQB5AEgAZQBhAGQAZQByAHMA")
            Me.BeginInit()
            Me.InitColumns()
            Me.EndInit()
        End Sub

    End Class

End Class
End Namespace
