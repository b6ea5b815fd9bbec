Namespace Astra2008
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class HouseInSignDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idSignColumn As Global.System.Data.DataColumn
        
        Private _idHouseColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("SABvAHUAcwBlAEkAbgBTAGkAZwBuAA==")
            Me._idSignColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"), GetType(Integer))
            Me._idHouseColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDHouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idHouseColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idSignColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"))
            Me._idHouseColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HouseInSignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HouseInSignRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class HouseInSignRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ObjectsDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idObjectColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQAcwA=")
            Me._idObjectColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idObjectColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idObjectColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObjectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObjectsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ObjectsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class AspectsDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idAspectColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("QQBzAHAAZQBjAHQAcwA=")
            Me._idAspectColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDAspectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idAspectColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idAspectColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AspectsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AspectsRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class AspectsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class HousesDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idHouseColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("SABvAHUAcwBlAHMA")
            Me._idHouseColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDHouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idHouseColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idHouseColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New HousesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(HousesRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class HousesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ObjectInHouseDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idObjectColumn As Global.System.Data.DataColumn
        
        Private _idHouseColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAEgAbwB1AHMAZQA=")
            Me._idObjectColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer))
            Me._idHouseColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idObjectColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDHouseColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idHouseColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idObjectColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="))
            Me._idHouseColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEgAbwB1AHMAZQA="))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObjectInHouseRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObjectInHouseRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ObjectInHouseRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Public Class ObjectInSignDataTable
        Inherits Global.System.Data.DataTable
        
        Private _idObjectColumn As Global.System.Data.DataColumn
        
        Private _idSignColumn As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("TwBiAGoAZQBjAHQASQBuAFMAaQBnAG4A")
            Me._idObjectColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer))
            Me._idSignColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"), GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idObjectColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignColumn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idObjectColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="))
            Me._idSignColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ObjectInSignRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ObjectInSignRow)
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ObjectInSignRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class MyHeadersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me._idObject1Column = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADEA"), GetType(Integer))
            Me._idObject2Column = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADIA"), GetType(Integer))
            Me._idAspectColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="), GetType(Integer))
            Me._typeColumn = MyBase.Columns.Add(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="), GetType(Byte))
            Me._argumentColumn = MyBase.Columns.Add(My.Resources.ARGUMENT, GetType(Integer))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idObject1Column = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADEA"))
            Me._idObject2Column = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0ADIA"))
            Me._idAspectColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("SQBEAEEAcwBwAGUAYwB0AA=="))
            Me._typeColumn = MyBase.Columns(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="))
            Me._argumentColumn = MyBase.Columns(My.Resources.ARGUMENT)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
    End Class
End Class
End Namespace
