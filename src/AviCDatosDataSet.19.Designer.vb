Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PajarosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Campo2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.Campo2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo2' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.Campo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Campo3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.Campo3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Campo3' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.Campo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marcar1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.Marcar1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcar1' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.Marcar1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Marcar2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.Marcar2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marcar2' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.Marcar2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnlacePajaro() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.EnlacePajaroColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EnlacePajaro' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.EnlacePajaroColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Foto() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FotoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Foto' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FotoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FTemporada() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FTemporadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FTemporada' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FTemporadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FCriador() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FCriadorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FCriador' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FCriadorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadre' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadreAnilla() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreAnillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadreAnilla' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreAnillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadreAño() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreAñoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadreAño' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreAñoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadreVariedad() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreVariedadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadreVariedad' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreVariedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadreAbuelo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreAbueloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadreAbuelo' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreAbueloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadreOtro500() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadreOtro500Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadreOtro500' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadreOtro500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FPadre2Otro100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FPadre2Otro100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FPadre2Otro100' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FPadre2Otro100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadre() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadre' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadreAnilla() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreAnillaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadreAnilla' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreAnillaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadreAño() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreAñoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadreAño' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreAñoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadreVariedad() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreVariedadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadreVariedad' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreVariedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadreAbuelo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreAbueloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadreAbuelo' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreAbueloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadreOtro500() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadreOtro500Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadreOtro500' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadreOtro500Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FMadre2Otro100() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.FMadre2Otro100Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FMadre2Otro100' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.FMadre2Otro100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _1Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._1Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '1Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._1Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _2Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._2Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '2Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._2Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _3Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._3Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '3Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._3Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _4Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._4Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '4Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._4Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _5Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._5Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '5Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._5Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _6Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._6Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '6Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._6Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _7Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._7Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '7Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._7Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _8Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._8Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '8Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._8Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _9Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._9Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '9Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._9Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _10Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._10Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '10Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._10Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _11Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._11Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '11Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._11Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _12Nuevo200() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros._12Nuevo200Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna '12Nuevo200' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros._12Nuevo200Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NuevNOTA450() As String
            Get
                Try 
                    Return CType(Me(Me.tablePajaros.NuevNOTA450Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NuevNOTA450' de la tabla 'Pajaros' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePajaros.NuevNOTA450Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCriadorNull() As Boolean
            Return Me.IsNull(Me.tablePajaros.CriadorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCriadorNull()
            Me(Me.tablePajaros.CriadorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJaulaNull() As Boolean
            Return Me.IsNull(Me.tablePajaros.JaulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJaulaNull()
            Me(Me.tablePajaros.JaulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPajaroNull() As Boolean
            Return Me.IsNull(Me.tablePajaros.PajaroColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPajaroNull()
            Me(Me.tablePajaros.PajaroColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAnillaNull() As Boolean
            Return Me.IsNull(Me.tablePajaros.AnillaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAnillaNull()
            Me(Me.tablePajaros.AnillaColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
