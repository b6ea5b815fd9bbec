Option Strict Off
Option Explicit On

Namespace Astra2008
Partial Public Class AstraDB
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SignsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Essenze() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.EssenzeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBFAHMAcwBlAG4AegBlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.EssenzeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Animali() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.AnimaliColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAG4AaQBtAGEAbABpACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.AnimaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LuoghiConnessiAlSegno() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.LuoghiConnessiAlSegnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBMAHUAbwBnAGgAaQBDAG8AbgBuAGUAcwBzAGkAQQBsAFMAZQBnAG4AbwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.LuoghiConnessiAlSegnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Alimentazione() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.AlimentazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAGwAaQBtAGUAbgB0AGEAegBpAG8AbgBlACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.AlimentazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ConsigliAlimentari() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.ConsigliAlimentariColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBDAG8AbgBzAGkAZwBsAGkAQQBsAGkAbQBlAG4AdABhAHIAaQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.ConsigliAlimentariColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amicizia() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.AmiciziaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAG0AaQBjAGkAegBpAGEAJwAgAGkAbgAgAHQAYQBiAGwAZQAgACcAUwBpAGcAbgBzACcAIABpAHMAIABEAEIATgB1AGwAbAAuAA=="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.AmiciziaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lavoro() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.LavoroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBMAGEAdgBvAHIAbwAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.LavoroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ambizioni() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.AmbizioniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBBAG0AYgBpAHoAaQBvAG4AaQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.AmbizioniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LatoOscuro() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.LatoOscuroColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBMAGEAdABvAE8AcwBjAHUAcgBvACcAIABpAG4AIAB0AGEAYgBsAGUAIAAnAFMAaQBnAG4AcwAnACAAaQBzACAARABCAE4AdQBsAGwALgA="), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.LatoOscuroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mitologia() As String
            Get
                Try 
                    Return CType(Me(Me._signsTable.MitologiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(StringHelpers.DecodeBase64Text("VABoAGUAIAB2AGEAbAB1AGUAIABmAG8AcgAgAGMAbwBsAHUAbQBuACAAJwBNAGkAdABvAGwAbwBnAGkAYQAnACAAaQBuACAAdABhAGIAbABlACAAJwBTAGkAZwBuAHMAJwAgAGkAcwAgAEQAQgBOAHUAbABsAC4A"), e)
                End Try
            End Get
            Set
                Me(Me._signsTable.MitologiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me._signsTable.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me._signsTable.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me._signsTable.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me._signsTable.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImgNull() As Boolean
            Return Me.IsNull(Me._signsTable.ImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImgNull()
            Me(Me._signsTable.ImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me._signsTable.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me._signsTable.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDObjectNull() As Boolean
            Return Me.IsNull(Me._signsTable.IDObjectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDObjectNull()
            Me(Me._signsTable.IDObjectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSymbolNull() As Boolean
            Return Me.IsNull(Me._signsTable.SymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSymbolNull()
            Me(Me._signsTable.SymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsElementNull() As Boolean
            Return Me.IsNull(Me._signsTable.ElementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetElementNull()
            Me(Me._signsTable.ElementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me._signsTable.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me._signsTable.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me._signsTable.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me._signsTable.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVisibleNull() As Boolean
            Return Me.IsNull(Me._signsTable.VisibleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVisibleNull()
            Me(Me._signsTable.VisibleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttinenzeNull() As Boolean
            Return Me.IsNull(Me._signsTable.AttinenzeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttinenzeNull()
            Me(Me._signsTable.AttinenzeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaratteristichePositiveNull() As Boolean
            Return Me.IsNull(Me._signsTable.CaratteristichePositiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaratteristichePositiveNull()
            Me(Me._signsTable.CaratteristichePositiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCaratteristicheNegativeNull() As Boolean
            Return Me.IsNull(Me._signsTable.CaratteristicheNegativeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCaratteristicheNegativeNull()
            Me(Me._signsTable.CaratteristicheNegativeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonaggifamosiNull() As Boolean
            Return Me.IsNull(Me._signsTable.PersonaggifamosiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonaggifamosiNull()
            Me(Me._signsTable.PersonaggifamosiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPianetaAssociatoNull() As Boolean
            Return Me.IsNull(Me._signsTable.PianetaAssociatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPianetaAssociatoNull()
            Me(Me._signsTable.PianetaAssociatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGiornoDellaSettimanaNull() As Boolean
            Return Me.IsNull(Me._signsTable.GiornoDellaSettimanaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGiornoDellaSettimanaNull()
            Me(Me._signsTable.GiornoDellaSettimanaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumeroFortunatoNull() As Boolean
            Return Me.IsNull(Me._signsTable.NumeroFortunatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumeroFortunatoNull()
            Me(Me._signsTable.NumeroFortunatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColoriNull() As Boolean
            Return Me.IsNull(Me._signsTable.ColoriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColoriNull()
            Me(Me._signsTable.ColoriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPietreNull() As Boolean
            Return Me.IsNull(Me._signsTable.PietreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPietreNull()
            Me(Me._signsTable.PietreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPietreImgNull() As Boolean
            Return Me.IsNull(Me._signsTable.PietreImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPietreImgNull()
            Me(Me._signsTable.PietreImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFioriNull() As Boolean
            Return Me.IsNull(Me._signsTable.FioriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFioriNull()
            Me(Me._signsTable.FioriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFioriImgNull() As Boolean
            Return Me.IsNull(Me._signsTable.FioriImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFioriImgNull()
            Me(Me._signsTable.FioriImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetalliNull() As Boolean
            Return Me.IsNull(Me._signsTable.MetalliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetalliNull()
            Me(Me._signsTable.MetalliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMetalliImgNull() As Boolean
            Return Me.IsNull(Me._signsTable.MetalliImgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMetalliImgNull()
            Me(Me._signsTable.MetalliImgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEssenzeNull() As Boolean
            Return Me.IsNull(Me._signsTable.EssenzeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEssenzeNull()
            Me(Me._signsTable.EssenzeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnimaliNull() As Boolean
            Return Me.IsNull(Me._signsTable.AnimaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnimaliNull()
            Me(Me._signsTable.AnimaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLuoghiConnessiAlSegnoNull() As Boolean
            Return Me.IsNull(Me._signsTable.LuoghiConnessiAlSegnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLuoghiConnessiAlSegnoNull()
            Me(Me._signsTable.LuoghiConnessiAlSegnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlimentazioneNull() As Boolean
            Return Me.IsNull(Me._signsTable.AlimentazioneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlimentazioneNull()
            Me(Me._signsTable.AlimentazioneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConsigliAlimentariNull() As Boolean
            Return Me.IsNull(Me._signsTable.ConsigliAlimentariColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConsigliAlimentariNull()
            Me(Me._signsTable.ConsigliAlimentariColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmiciziaNull() As Boolean
            Return Me.IsNull(Me._signsTable.AmiciziaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmiciziaNull()
            Me(Me._signsTable.AmiciziaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLavoroNull() As Boolean
            Return Me.IsNull(Me._signsTable.LavoroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLavoroNull()
            Me(Me._signsTable.LavoroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmbizioniNull() As Boolean
            Return Me.IsNull(Me._signsTable.AmbizioniColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmbizioniNull()
            Me(Me._signsTable.AmbizioniColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLatoOscuroNull() As Boolean
            Return Me.IsNull(Me._signsTable.LatoOscuroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLatoOscuroNull()
            Me(Me._signsTable.LatoOscuroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMitologiaNull() As Boolean
            Return Me.IsNull(Me._signsTable.MitologiaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMitologiaNull()
            Me(Me._signsTable.MitologiaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetHouseInSignRows() As HouseInSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")) Is Nothing) Then
                Return New HouseInSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADgALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),HouseInSignRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetObjectInSignRows() As ObjectInSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA==")) Is Nothing) Then
                Return New ObjectInSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("ewBCADEARgA2AEMAMABEADkALQBEADIAOAA4AC0AMQAxAEQAMwAtAEEAMgA5ADMALQAwADAAMQAwADUAQQAxAEYAOQBCADgAQQB9AA=="))),ObjectInSignRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSignToSignRowsBySigns_SignToSign1() As SignToSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxAA==")) Is Nothing) Then
                Return New SignToSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxAA=="))),SignToSignRow())
            End If
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetSignToSignRowsBySigns_SignToSign11() As SignToSignRow()
            If (Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxADEA")) Is Nothing) Then
                Return New SignToSignRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations(StringHelpers.DecodeBase64Text("UwBpAGcAbgBzAF8AUwBpAGcAbgBUAG8AUwBpAGcAbgAxADEA"))),SignToSignRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SignsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As SignsRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SignsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SignsRow
            Get
                Return Me._row
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me._action
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SignToSignDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private _idSign1Column As Global.System.Data.DataColumn
        
        Private _idSign2Column As Global.System.Data.DataColumn
        
        Private _descriptionColumn As Global.System.Data.DataColumn
        
        Public Event SignToSignRowChanging As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowChanged As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowDeleting As SignToSignRowChangeEventHandler
        
        Public Event SignToSignRowDeleted As SignToSignRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = StringHelpers.DecodeBase64Text("UwBpAGcAbgBUAG8AUwBpAGcAbgA=")
            Me.Namespace = StringHelpers.DecodeBase64Text("aAB0AHQAcAA6AC8ALwB0AGUAbQBwAHUAcgBpAC4AbwByAGcALwBBAHMAdAByAGEARABCAC4AeABzAGQA")
            Me.BeginInit
            Me.InitColumns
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
            Me.BindColumns
        End Sub
        
        Private Sub OnSignToSignRowChanging(ByVal sender As Object, ByVal e As SignToSignRowChangeEvent) Handles Me.SignToSignRowChanging
        End Sub
        
    End Class
    
End Class
End Namespace
