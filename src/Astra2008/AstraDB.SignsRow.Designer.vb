Option Strict Off
Option Explicit On

Namespace Astra2008
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SignsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SignsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SignsRowChanged(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SignsRowChanging(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SignsRowDeleted(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SignsRowDeleting(Me, New SignsRowChangeEvent(CType(e.Row,SignsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSignsRow(ByVal row As SignsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AstraDB = New AstraDB()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB3AHcAdwAuAHcAMwAuAG8AcgBnAC8AMgAwADAAMQAvAFgATQBMAFMAYwBoAGUAbQBhAA==")
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = StringHelpers.DecodeBase64Text("dQByAG4AOgBzAGMAaABlAG0AYQBzAC0AbQBpAGMAcgBvAHMAbwBmAHQALQBjAG8AbQA6AHgAbQBsAC0AZABpAGYAZgBnAHIAYQBtAC0AdgAxAA==")
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SignsDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SignsRow
        Inherits Global.System.Data.DataRow

        Private _signsTable As SignsDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._signsTable = CType(Me.Table, SignsDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDSign() As Integer
            Get
                Return CType(Me(Me._signsTable.IDSignColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me._signsTable.IDSignColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Name() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.NameColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBOAGEAbQBlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.NameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Description() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.DescriptionColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBEAGUAcwBjAHIAaQBwAHQAaQBvAG4AJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.DescriptionColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Img() As Byte()
            Get
                Try
                    Return CType(Me(Me._signsTable.ImgColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAG0AZwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me._signsTable.ImgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Color() As Integer
            Get
                Try
                    Return CType(Me(Me._signsTable.ColorColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbABvAHIAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._signsTable.ColorColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property IDObject() As Integer
            Get
                Try
                    Return CType(Me(Me._signsTable.IDObjectColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBJAEQATwBiAGoAZQBjAHQAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me._signsTable.IDObjectColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Symbol() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.SymbolColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBTAHkAbQBiAG8AbAAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.SymbolColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Element() As Byte
            Get
                Try
                    Return CType(Me(Me._signsTable.ElementColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBFAGwAZQBtAGUAbgB0ACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me._signsTable.ElementColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Sex() As Byte
            Get
                Try
                    Return CType(Me(Me._signsTable.SexColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBTAGUAeAAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me._signsTable.SexColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As Byte
            Get
                Try
                    Return CType(Me(Me._signsTable.TypeColumn), Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBUAHkAcABlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As Byte)
                Me(Me._signsTable.TypeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Visible() As Boolean
            Get
                Try
                    Return CType(Me(Me._signsTable.VisibleColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBWAGkAcwBpAGIAbABlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me._signsTable.VisibleColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Attinenze() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.AttinenzeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAHQAdABpAG4AZQBuAHoAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.AttinenzeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CaratteristichePositive() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.CaratteristichePositiveColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAGEAcgBhAHQAdABlAHIAaQBzAHQAaQBjAGgAZQBQAG8AcwBpAHQAaQB2AGUAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.CaratteristichePositiveColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CaratteristicheNegative() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.CaratteristicheNegativeColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAGEAcgBhAHQAdABlAHIAaQBzAHQAaQBjAGgAZQBOAGUAZwBhAHQAaQB2AGUAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.CaratteristicheNegativeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Personaggifamosi() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.PersonaggifamosiColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGUAcgBzAG8AbgBhAGcAZwBpAGYAYQBtAG8AcwBpACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.PersonaggifamosiColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PianetaAssociato() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.PianetaAssociatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAYQBuAGUAdABhAEEAcwBzAG8AYwBpAGEAdABvACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.PianetaAssociatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property GiornoDellaSettimana() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.GiornoDellaSettimanaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBHAGkAbwByAG4AbwBEAGUAbABsAGEAUwBlAHQAdABpAG0AYQBuAGEAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.GiornoDellaSettimanaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NumeroFortunato() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.NumeroFortunatoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBOAHUAbQBlAHIAbwBGAG8AcgB0AHUAbgBhAHQAbwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.NumeroFortunatoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Colori() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.ColoriColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbABvAHIAaQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.ColoriColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pietre() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.PietreColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAZQB0AHIAZQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.PietreColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PietreImg() As Byte()
            Get
                Try
                    Return CType(Me(Me._signsTable.PietreImgColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBQAGkAZQB0AHIAZQBJAG0AZwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me._signsTable.PietreImgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fiori() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.FioriColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBGAGkAbwByAGkAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.FioriColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FioriImg() As Byte()
            Get
                Try
                    Return CType(Me(Me._signsTable.FioriImgColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore per la colonna 'FioriImg' nella tabella 'Signs' è DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me._signsTable.FioriImgColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Metalli() As String
            Get
                Try
                    Return CType(Me(Me._signsTable.MetalliColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBNAGUAdABhAGwAbABpACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me._signsTable.MetalliColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property MetalliImg() As Byte()
            Get
                Try
                    Return CType(Me(Me._signsTable.MetalliImgColumn), Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBNAGUAdABhAGwAbABpAEkAbQBnACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set(ByVal value As Byte())
                Me(Me._signsTable.MetalliImgColumn) = value
            End Set
        End Property
    End Class

End Class
End Namespace
