Namespace Astra2008
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ObjectsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetObjectInSignRows() As ObjectInSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADMALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")) Is Nothing) Then
                Return New ObjectInSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADMALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),ObjectInSignRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ObjectsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _changedRow as ObjectsRow
        
        Private _changeAction as Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ObjectsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._changedRow = row
            Me._changeAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ObjectsRow
            Get
                Return Me._changedRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._changeAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SignsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idSignCol as Global.System.Data.DataColumn
        
        Private _nameCol as Global.System.Data.DataColumn
        
        Private _descriptionCol as Global.System.Data.DataColumn
        
        Private _imgCol as Global.System.Data.DataColumn
        
        Private _colorCol as Global.System.Data.DataColumn
        
        Private _idObjectCol as Global.System.Data.DataColumn
        
        Private _symbolCol as Global.System.Data.DataColumn
        
        Private _elementCol as Global.System.Data.DataColumn
        
        Private _sexCol as Global.System.Data.DataColumn
        
        Private _typeCol as Global.System.Data.DataColumn
        
        Private _visibleCol as Global.System.Data.DataColumn
        
        Private _attinenzeCol as Global.System.Data.DataColumn
        
        Private _positiveTraitsCol as Global.System.Data.DataColumn
        
        Private _negativeTraitsCol as Global.System.Data.DataColumn
        
        Private _famousPeopleCol as Global.System.Data.DataColumn
        
        Private _associatedPlanetCol as Global.System.Data.DataColumn
        
        Private _weekdayCol as Global.System.Data.DataColumn
        
        Private _luckyNumberCol as Global.System.Data.DataColumn
        
        Private _colorsCol as Global.System.Data.DataColumn
        
        Private _stonesCol as Global.System.Data.DataColumn
        
        Private _stonesImgCol as Global.System.Data.DataColumn
        
        Private _flowersCol as Global.System.Data.DataColumn
        
        Private _flowersImgCol as Global.System.Data.DataColumn
        
        Private _metalsCol as Global.System.Data.DataColumn
        
        Private _metalsImgCol as Global.System.Data.DataColumn
        
        Private _essencesCol as Global.System.Data.DataColumn
        
        Private _animalsCol as Global.System.Data.DataColumn
        
        Private _connectedPlacesCol as Global.System.Data.DataColumn
        
        Private _foodCol as Global.System.Data.DataColumn
        
        Private _foodAdviceCol as Global.System.Data.DataColumn
        
        Private _friendshipCol as Global.System.Data.DataColumn
        
        Private _workCol as Global.System.Data.DataColumn
        
        Private _ambitionsCol as Global.System.Data.DataColumn
        
        Private _darkSideCol as Global.System.Data.DataColumn
        
        Private _mythologyCol as Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAA==")
            Me.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB0AGUAbQBwAHUAcgBpAC4AbwByAGcALwBBAHMAdAByAGEARABCAC4AeABzAGQA")
            Me.BeginInit()
            Me.InitColumns()
            Me.EndInit()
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
            Me.BindColumns()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDSignColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idSignCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me._nameCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me._descriptionCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._imgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me._colorCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDObjectColumn() As Global.System.Data.DataColumn
            Get
                Return Me._idObjectCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SymbolColumn() As Global.System.Data.DataColumn
            Get
                Return Me._symbolCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ElementColumn() As Global.System.Data.DataColumn
            Get
                Return Me._elementCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me._sexCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._typeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VisibleColumn() As Global.System.Data.DataColumn
            Get
                Return Me._visibleCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AttinenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._attinenzeCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaratteristichePositiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me._positiveTraitsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CaratteristicheNegativeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._negativeTraitsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonaggifamosiColumn() As Global.System.Data.DataColumn
            Get
                Return Me._famousPeopleCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PianetaAssociatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._associatedPlanetCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GiornoDellaSettimanaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._weekdayCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NumeroFortunatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._luckyNumberCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColoriColumn() As Global.System.Data.DataColumn
            Get
                Return Me._colorsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PietreColumn() As Global.System.Data.DataColumn
            Get
                Return Me._stonesCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PietreImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._stonesImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FioriColumn() As Global.System.Data.DataColumn
            Get
                Return Me._flowersCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FioriImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._flowersImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetalliColumn() As Global.System.Data.DataColumn
            Get
                Return Me._metalsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MetalliImgColumn() As Global.System.Data.DataColumn
            Get
                Return Me._metalsImgCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EssenzeColumn() As Global.System.Data.DataColumn
            Get
                Return Me._essencesCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnimaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me._animalsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LuoghiConnessiAlSegnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me._connectedPlacesCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlimentazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me._foodCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConsigliAlimentariColumn() As Global.System.Data.DataColumn
            Get
                Return Me._foodAdviceCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmiciziaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._friendshipCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LavoroColumn() As Global.System.Data.DataColumn
            Get
                Return Me._workCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmbizioniColumn() As Global.System.Data.DataColumn
            Get
                Return Me._ambitionsCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LatoOscuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me._darkSideCol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MitologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me._mythologyCol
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SignsRow
            Get
                Return CType(Me.Rows(index),SignsRow)
            End Get
        End Property
        
        Public Event SignsRowChanging As SignsRowChangeEventHandler
        
        Public Event SignsRowChanged As SignsRowChangeEventHandler
        
        Public Event SignsRowDeleting As SignsRowChangeEventHandler
        
        Public Event SignsRowDeleted As SignsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSignsRow(ByVal row As SignsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSignsRow( _
                    ByVal Name As String,  _
                    ByVal Description As String,  _
                    ByVal Img() As Byte,  _
                    ByVal Color As Integer,  _
                    ByVal IDObject As Integer,  _
                    ByVal Symbol As String,  _
                    ByVal Element As Byte,  _
                    ByVal Sex As Byte,  _
                    ByVal Type As Byte,  _
                    ByVal Visible As Boolean,  _
                    ByVal Attinenze As String,  _
                    ByVal CaratteristichePositive As String,  _
                    ByVal CaratteristicheNegative As String,  _
                    ByVal Personaggifamosi As String,  _
                    ByVal PianetaAssociato As String,  _
                    ByVal GiornoDellaSettimana As String,  _
                    ByVal NumeroFortunato As String,  _
                    ByVal Colori As String,  _
                    ByVal Pietre As String,  _
                    ByVal PietreImg() As Byte,  _
                    ByVal Fiori As String,  _
                    ByVal FioriImg() As Byte,  _
                    ByVal Metalli As String,  _
                    ByVal MetalliImg() As Byte,  _
                    ByVal Essenze As String,  _
                    ByVal Animali As String,  _
                    ByVal LuoghiConnessiAlSegno As String,  _
                    ByVal Alimentazione As String,  _
                    ByVal ConsigliAlimentari As String,  _
                    ByVal Amicizia As String,  _
                    ByVal Lavoro As String,  _
                    ByVal Ambizioni As String,  _
                    ByVal LatoOscuro As String,  _
                    ByVal Mitologia As String) As SignsRow
            Dim rowSignsRow as SignsRow = CType(Me.NewRow,SignsRow)
            Dim columnValuesArray() as Object = New Object() {Nothing, Name, Description, Img, Color, IDObject, Symbol, Element, Sex, Type, Visible, Attinenze, CaratteristichePositive, CaratteristicheNegative, Personaggifamosi, PianetaAssociato, GiornoDellaSettimana, NumeroFortunato, Colori, Pietre, PietreImg, Fiori, FioriImg, Metalli, MetalliImg, Essenze, Animali, LuoghiConnessiAlSegno, Alimentazione, ConsigliAlimentari, Amicizia, Lavoro, Ambizioni, LatoOscuro, Mitologia}
            rowSignsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSignsRow)
            Return rowSignsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDSign(ByVal IDSign As Integer) As SignsRow
            Return CType(Me.Rows.Find(New Object() {IDSign}),SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SignsDataTable = CType(MyBase.Clone,SignsDataTable)
            cln.BindColumns()
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SignsDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub BindColumns()
            Me._idSignCol = Me.Columns(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"))
            Me._nameCol = Me.Columns(StringHelpers.DecodeBase64Text("TgBhAG0AZQA="))
            Me._descriptionCol = Me.Columns(StringHelpers.DecodeBase64Text("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="))
            Me._imgCol = Me.Columns(StringHelpers.DecodeBase64Text("SQBtAGcA"))
            Me._colorCol = Me.Columns(StringHelpers.DecodeBase64Text("QwBvAGwAbwByAA=="))
            Me._idObjectCol = Me.Columns(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="))
            Me._symbolCol = Me.Columns(StringHelpers.DecodeBase64Text("UwB5AG0AYgBvAGwA"))
            Me._elementCol = Me.Columns(StringHelpers.DecodeBase64Text("RQBsAGUAbQBlAG4AdAA="))
            Me._sexCol = Me.Columns(StringHelpers.DecodeBase64Text("UwBlAHgA"))
            Me._typeCol = Me.Columns(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="))
            Me._visibleCol = Me.Columns(StringHelpers.DecodeBase64Text("VgBpAHMAaQBiAGwAZQA="))
            Me._attinenzeCol = Me.Columns(StringHelpers.DecodeBase64Text("QQB0AHQAaQBuAGUAbgB6AGUA"))
            Me._positiveTraitsCol = Me.Columns(StringHelpers.DecodeBase64Text("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUAUABvAHMAaQB0AGkAdgBlAA=="))
            Me._negativeTraitsCol = Me.Columns(StringHelpers.DecodeBase64Text("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUATgBlAGcAYQB0AGkAdgBlAA=="))
            Me._famousPeopleCol = Me.Columns(StringHelpers.DecodeBase64Text("UABlAHIAcwBvAG4AYQBnAGcAaQBmAGEAbQBvAHMAaQA="))
            Me._associatedPlanetCol = Me.Columns(StringHelpers.DecodeBase64Text("UABpAGEAbgBlAHQAYQBBAHMAcwBvAGMAaQBhAHQAbwA="))
            Me._weekdayCol = Me.Columns(StringHelpers.DecodeBase64Text("RwBpAG8AcgBuAG8ARABlAGwAbABhAFMAZQB0AHQAaQBtAGEAbgBhAA=="))
            Me._luckyNumberCol = Me.Columns(StringHelpers.DecodeBase64Text("TgB1AG0AZQByAG8ARgBvAHIAdAB1AG4AYQB0AG8A"))
            Me._colorsCol = Me.Columns(StringHelpers.DecodeBase64Text("QwBvAGwAbwByAGkA"))
            Me._stonesCol = Me.Columns(StringHelpers.DecodeBase64Text("UABpAGUAdAByAGUA"))
            Me._stonesImgCol = Me.Columns(StringHelpers.DecodeBase64Text("UABpAGUAdAByAGUASQBtAGcA"))
            Me._flowersCol = Me.Columns(StringHelpers.DecodeBase64Text("RgBpAG8AcgBpAA=="))
            Me._flowersImgCol = Me.Columns(StringHelpers.DecodeBase64Text("RgBpAG8AcgBpAEkAbQBnAA=="))
            Me._metalsCol = Me.Columns(StringHelpers.DecodeBase64Text("TQBlAHQAYQBsAGwAaQA="))
            Me._metalsImgCol = Me.Columns(StringHelpers.DecodeBase64Text("TQBlAHQAYQBsAGwAaQBJAG0AZwA="))
            Me._essencesCol = Me.Columns(StringHelpers.DecodeBase64Text("RQBzAHMAZQBuAHoAZQA="))
            Me._animalsCol = Me.Columns(StringHelpers.DecodeBase64Text("QQBuAGkAbQBhAGwAaQA="))
            Me._connectedPlacesCol = Me.Columns(StringHelpers.DecodeBase64Text("TAB1AG8AZwBoAGkAQwBvAG4AbgBlAHMAcwBpAEEAbABTAGUAZwBuAG8A"))
            Me._foodCol = Me.Columns(StringHelpers.DecodeBase64Text("QQBsAGkAbQBlAG4AdABhAHoAaQBvAG4AZQA="))
            Me._foodAdviceCol = Me.Columns(StringHelpers.DecodeBase64Text("QwBvAG4AcwBpAGcAbABpAEEAbABpAG0AZQBuAHQAYQByAGkA"))
            Me._friendshipCol = Me.Columns(StringHelpers.DecodeBase64Text("QQBtAGkAYwBpAHoAaQBhAA=="))
            Me._workCol = Me.Columns(StringHelpers.DecodeBase64Text("TABhAHYAbwByAG8A"))
            Me._ambitionsCol = Me.Columns(StringHelpers.DecodeBase64Text("QQBtAGIAaQB6AGkAbwBuAGkA"))
            Me._darkSideCol = Me.Columns(StringHelpers.DecodeBase64Text("TABhAHQAbwBPAHMAYwB1AHIAbwA="))
            Me._mythologyCol = Me.Columns(StringHelpers.DecodeBase64Text("TQBpAHQAbwBsAG8AZwBpAGEA"))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitColumns()
            Me._idSignCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBEAFMAaQBnAG4A"), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._idSignCol)
            Me._nameCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TgBhAG0AZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._nameCol)
            Me._descriptionCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RABlAHMAYwByAGkAcAB0AGkAbwBuAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._descriptionCol)
            Me._imgCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBtAGcA"), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._imgCol)
            Me._colorCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QwBvAGwAbwByAA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._colorCol)
            Me._idObjectCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("SQBEAE8AYgBqAGUAYwB0AA=="), GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._idObjectCol)
            Me._symbolCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UwB5AG0AYgBvAGwA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._symbolCol)
            Me._elementCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RQBsAGUAbQBlAG4AdAA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._elementCol)
            Me._sexCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UwBlAHgA"), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._sexCol)
            Me._typeCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("VAB5AHAAZQA="), GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._typeCol)
            Me._visibleCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("VgBpAHMAaQBiAGwAZQA="), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._visibleCol)
            Me._attinenzeCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QQB0AHQAaQBuAGUAbgB6AGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._attinenzeCol)
            Me._positiveTraitsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUAUABvAHMAaQB0AGkAdgBlAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._positiveTraitsCol)
            Me._negativeTraitsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QwBhAHIAYQB0AHQAZQByAGkAcwB0AGkAYwBoAGUATgBlAGcAYQB0AGkAdgBlAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._negativeTraitsCol)
            Me._famousPeopleCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UABlAHIAcwBvAG4AYQBnAGcAaQBmAGEAbQBvAHMAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._famousPeopleCol)
            Me._associatedPlanetCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UABpAGEAbgBlAHQAYQBBAHMAcwBvAGMAaQBhAHQAbwA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._associatedPlanetCol)
            Me._weekdayCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RwBpAG8AcgBuAG8ARABlAGwAbABhAFMAZQB0AHQAaQBtAGEAbgBhAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._weekdayCol)
            Me._luckyNumberCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TgB1AG0AZQByAG8ARgBvAHIAdAB1AG4AYQB0AG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._luckyNumberCol)
            Me._colorsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QwBvAGwAbwByAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._colorsCol)
            Me._stonesCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UABpAGUAdAByAGUA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._stonesCol)
            Me._stonesImgCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("UABpAGUAdAByAGUASQBtAGcA"), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._stonesImgCol)
            Me._flowersCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RgBpAG8AcgBpAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._flowersCol)
            Me._flowersImgCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RgBpAG8AcgBpAEkAbQBnAA=="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._flowersImgCol)
            Me._metalsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TQBlAHQAYQBsAGwAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._metalsCol)
            Me._metalsImgCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TQBlAHQAYQBsAGwAaQBJAG0AZwA="), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._metalsImgCol)
            Me._essencesCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("RQBzAHMAZQBuAHoAZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._essencesCol)
            Me._animalsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QQBuAGkAbQBhAGwAaQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._animalsCol)
            Me._connectedPlacesCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TAB1AG8AZwBoAGkAQwBvAG4AbgBlAHMAcwBpAEEAbABTAGUAZwBuAG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._connectedPlacesCol)
            Me._foodCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QQBsAGkAbQBlAG4AdABhAHoAaQBvAG4AZQA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._foodCol)
            Me._foodAdviceCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QwBvAG4AcwBpAGcAbABpAEEAbABpAG0AZQBuAHQAYQByAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._foodAdviceCol)
            Me._friendshipCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QQBtAGkAYwBpAHoAaQBhAA=="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._friendshipCol)
            Me._workCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TABhAHYAbwByAG8A"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._workCol)
            Me._ambitionsCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("QQBtAGIAaQB6AGkAbwBuAGkA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._ambitionsCol)
            Me._darkSideCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TABhAHQAbwBPAHMAYwB1AHIAbwA="), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._darkSideCol)
            Me._mythologyCol = New Global.System.Data.DataColumn(StringHelpers.DecodeBase64Text("TQBpAHQAbwBsAG8AZwBpAGEA"), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me._mythologyCol)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint(StringHelpers.DecodeBase64Text("QwBvAG4AcwB0AHIAYQBpAG4AdAAxAA=="), New Global.System.Data.DataColumn() {Me._idSignCol}, true))
            Me._idSignCol.AutoIncrement = true
            Me._idSignCol.AllowDBNull = false
            Me._idSignCol.Unique = true
            Me._nameCol.MaxLength = 30
            Me._descriptionCol.MaxLength = 536870910
            Me._symbolCol.MaxLength = 1
            Me._attinenzeCol.MaxLength = 536870910
            Me._positiveTraitsCol.MaxLength = 536870910
            Me._negativeTraitsCol.MaxLength = 536870910
            Me._famousPeopleCol.MaxLength = 536870910
            Me._associatedPlanetCol.MaxLength = 10
            Me._weekdayCol.MaxLength = 10
            Me._luckyNumberCol.MaxLength = 1
            Me._colorsCol.MaxLength = 50
            Me._stonesCol.MaxLength = 536870910
            Me._flowersCol.MaxLength = 536870910
            Me._metalsCol.MaxLength = 100
            Me._essencesCol.MaxLength = 100
            Me._animalsCol.MaxLength = 100
            Me._connectedPlacesCol.MaxLength = 536870910
            Me._foodCol.MaxLength = 536870910
            Me._foodAdviceCol.MaxLength = 536870910
            Me._friendshipCol.MaxLength = 536870910
            Me._workCol.MaxLength = 536870910
            Me._ambitionsCol.MaxLength = 536870910
            Me._darkSideCol.MaxLength = 536870910
            Me._mythologyCol.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSignsRow() As SignsRow
            Return CType(Me.NewRow,SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SignsRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
