Option Strict Off
Option Explicit On

Partial Public Class peryodDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SINIF_HAFTALIK_DERS_PROGRAMIRow
        Inherits Global.System.Data.DataRow
        
        Private tableSINIF_HAFTALIK_DERS_PROGRAMI As SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_2' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_3' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_3' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_4' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_4' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_5' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_5' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_6' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_6' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_7' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_7' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_8' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_8' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_9' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_9' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_10' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_10' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_11' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_11' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_12' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_12' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_13' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_13' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_14' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_14' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_15' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_15' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_16' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_16' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOPLAM_DERS_SAATI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.TOPLAM_DERS_SAATIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOPLAM_DERS_SAATI' in table 'SINIF_HAFTALIK_DERS_PROGRAMI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.TOPLAM_DERS_SAATIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSINIF_IDNull() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSINIF_IDNull()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGUN_IDNull() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGUN_IDNull()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDERS_1Null() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDERS_1Null()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOGRETMEN_1Null() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_1Column)
        End Function
        
    End Class
    
End Class
