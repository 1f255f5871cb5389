Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VZlatoProdejNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VZlatoProdejNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VZlatoProdejNastaveni' in table 'Nastaveni' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VZlatoProdejNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VZlatoZlomkyProdejNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VZlatoZlomkyProdejNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VZlatoZlomkyProdejNastaveni' in table 'Nastaveni' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VZlatoZlomkyProdejNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VStribroProdejNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.VStribroProdejNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VStribroProdejNastaveni' in table 'Nastaveni' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.VStribroProdejNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSmlouvaNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KSmlouvaNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSmlouvaNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KSmlouvaNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KDokladNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KDokladNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KDokladNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KDokladNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KProvizeNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KProvizeNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KProvizeNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KProvizeNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KMinPoplatekNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KMinPoplatekNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KMinPoplatekNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KMinPoplatekNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KPrevodDoVaPNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KPrevodDoVaPNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KPrevodDoVaPNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KPrevodDoVaPNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSkladneNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KSkladneNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSkladneNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KSkladneNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KSkladeVPrNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KSkladeVPrNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KSkladeVPrNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KSkladeVPrNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KReklamaceNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KReklamaceNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KReklamaceNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KReklamaceNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOstatniNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KOstatniNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOstatniNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KOstatniNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KOstatni2Nastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.KOstatni2NastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KOstatni2Nastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.KOstatni2NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MSmlouvaNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.MSmlouvaNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSmlouvaNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.MSmlouvaNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MDokladNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.MDokladNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MDokladNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.MDokladNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MOstatniNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.MOstatniNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOstatniNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.MOstatniNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MOstatni2Nastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.MOstatni2NastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MOstatni2Nastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.MOstatni2NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVydajovyNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OVydajovyNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVydajovyNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OVydajovyNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPrijmovyNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OPrijmovyNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPrijmovyNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OPrijmovyNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ONaPokladne() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ONaPokladneColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ONaPokladne' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ONaPokladneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OZtrataSmlNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OZtrataSmlNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OZtrataSmlNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OZtrataSmlNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ODPHMensiNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ODPHMensiNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODPHMensiNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ODPHMensiNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ODPHVetsiNastaveni() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.ODPHVetsiNastaveniColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ODPHVetsiNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.ODPHVetsiNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OCestaZalozyNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OCestaZalozyNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCestaZalozyNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OCestaZalozyNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OCestaZalohy2Nastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OCestaZalohy2NastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCestaZalohy2Nastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OCestaZalohy2NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOstatniNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OOstatniNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOstatniNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OOstatniNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOstatni2Nastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OOstatni2NastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOstatni2Nastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OOstatni2NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OPrevodDoVaPNastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OPrevodDoVaPNastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPrevodDoVaPNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OPrevodDoVaPNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOstatni3Nastaveni() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OOstatni3NastaveniColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOstatni3Nastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OOstatni3NastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OOPVydalNastaveni() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OOPVydalNastaveniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OOPVydalNastaveni' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OOPVydalNastaveniColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OReklamacniLhuta() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OReklamacniLhutaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OReklamacniLhuta' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OReklamacniLhutaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MProvizeProdej() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.MProvizeProdejColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MProvizeProdej' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.MProvizeProdejColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OInternet1() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OInternet1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OInternet1' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OInternet1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OInternet2() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OInternet2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OInternet2' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OInternet2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OVIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVIP' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OVIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OVIPMinCastka() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNastaveni.OVIPMinCastkaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OVIPMinCastka' in table 'Nastaveni' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNastaveni.OVIPMinCastkaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
