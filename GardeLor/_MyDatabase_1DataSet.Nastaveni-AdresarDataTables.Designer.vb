Partial Public Class _MyDatabase_1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NastaveniDataTable
        Inherits Global.System.Data.TypedTableBase(Of NastaveniRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._columnID_Nastaveni = New Global.System.Data.DataColumn("ID-Nastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._columnID_Nastaveni.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnID_Nastaveni")
            Me._columnID_Nastaveni.ExtendedProperties.Add("Generator_UserColumnName", "ID-Nastaveni")
            Me.Columns.Add(Me._columnID_Nastaveni)
            Me.columnZSmlouvaNastaveni = New Global.System.Data.DataColumn("ZSmlouvaNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZSmlouvaNastaveni)
            Me.columnZDokladNastaveni = New Global.System.Data.DataColumn("ZDokladNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZDokladNastaveni)
            Me.columnZPoplatekNastaveni = New Global.System.Data.DataColumn("ZPoplatekNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZPoplatekNastaveni)
            Me.columnZPoplatekPrNastaveni = New Global.System.Data.DataColumn("ZPoplatekPrNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZPoplatekPrNastaveni)
            Me.columnZPoplatekDenNastaveni = New Global.System.Data.DataColumn("ZPoplatekDenNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZPoplatekDenNastaveni)
            Me.columnZZlatoNastaveni = New Global.System.Data.DataColumn("ZZlatoNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZZlatoNastaveni)
            Me.columnZZlatoZlokyNastaveni = New Global.System.Data.DataColumn("ZZlatoZlokyNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZZlatoZlokyNastaveni)
            Me.columnZStribroNastaveni = New Global.System.Data.DataColumn("ZStribroNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZStribroNastaveni)
            Me.columnZStribroZlomkyNastaveni = New Global.System.Data.DataColumn("ZStribroZlomkyNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZStribroZlomkyNastaveni)
            Me.columnZPropadnutiNastaveni = New Global.System.Data.DataColumn("ZPropadnutiNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZPropadnutiNastaveni)
            Me.columnZPrevodDoVaPNastaveni = New Global.System.Data.DataColumn("ZPrevodDoVaPNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZPrevodDoVaPNastaveni)
            Me.columnZUrokZUrokuNastaveni = New Global.System.Data.DataColumn("ZUrokZUrokuNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZUrokZUrokuNastaveni)
            Me.columnZVIPNastaveni = New Global.System.Data.DataColumn("ZVIPNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZVIPNastaveni)
            Me.columnZOstatniNastaveni = New Global.System.Data.DataColumn("ZOstatniNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZOstatniNastaveni)
            Me.columnZOstatni2Nastaveni = New Global.System.Data.DataColumn("ZOstatni2Nastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZOstatni2Nastaveni)
            Me.columnZZlatoMaxNastaveni = New Global.System.Data.DataColumn("ZZlatoMaxNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnZZlatoMaxNastaveni)
            Me.columnVSmlouvaNastaveni = New Global.System.Data.DataColumn("VSmlouvaNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVSmlouvaNastaveni)
            Me.columnVDokladNastaveni = New Global.System.Data.DataColumn("VDokladNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVDokladNastaveni)
            Me.columnVZlatoVykupNastaveni = New Global.System.Data.DataColumn("VZlatoVykupNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVZlatoVykupNastaveni)
            Me.columnVStribroVykupNastaveni = New Global.System.Data.DataColumn("VStribroVykupNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVStribroVykupNastaveni)
            Me.columnVZlatoProdejNastaveni = New Global.System.Data.DataColumn("VZlatoProdejNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVZlatoProdejNastaveni)
            Me.columnVZlatoZlomkyProdejNastaveni = New Global.System.Data.DataColumn("VZlatoZlomkyProdejNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVZlatoZlomkyProdejNastaveni)
            Me.columnVStribroProdejNastaveni = New Global.System.Data.DataColumn("VStribroProdejNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVStribroProdejNastaveni)
            Me.columnKSmlouvaNastaveni = New Global.System.Data.DataColumn("KSmlouvaNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKSmlouvaNastaveni)
            Me.columnKDokladNastaveni = New Global.System.Data.DataColumn("KDokladNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKDokladNastaveni)
            Me.columnKProvizeNastaveni = New Global.System.Data.DataColumn("KProvizeNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKProvizeNastaveni)
            Me.columnKMinPoplatekNastaveni = New Global.System.Data.DataColumn("KMinPoplatekNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKMinPoplatekNastaveni)
            Me.columnKPrevodDoVaPNastaveni = New Global.System.Data.DataColumn("KPrevodDoVaPNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKPrevodDoVaPNastaveni)
            Me.columnKSkladneNastaveni = New Global.System.Data.DataColumn("KSkladneNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKSkladneNastaveni)
            Me.columnKSkladeVPrNastaveni = New Global.System.Data.DataColumn("KSkladeVPrNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKSkladeVPrNastaveni)
            Me.columnKReklamaceNastaveni = New Global.System.Data.DataColumn("KReklamaceNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKReklamaceNastaveni)
            Me.columnKOstatniNastaveni = New Global.System.Data.DataColumn("KOstatniNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKOstatniNastaveni)
            Me.columnKOstatni2Nastaveni = New Global.System.Data.DataColumn("KOstatni2Nastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnKOstatni2Nastaveni)
            Me.columnMSmlouvaNastaveni = New Global.System.Data.DataColumn("MSmlouvaNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMSmlouvaNastaveni)
            Me.columnMDokladNastaveni = New Global.System.Data.DataColumn("MDokladNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMDokladNastaveni)
            Me.columnMOstatniNastaveni = New Global.System.Data.DataColumn("MOstatniNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMOstatniNastaveni)
            Me.columnMOstatni2Nastaveni = New Global.System.Data.DataColumn("MOstatni2Nastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMOstatni2Nastaveni)
            Me.columnOVydajovyNastaveni = New Global.System.Data.DataColumn("OVydajovyNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOVydajovyNastaveni)
            Me.columnOPrijmovyNastaveni = New Global.System.Data.DataColumn("OPrijmovyNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPrijmovyNastaveni)
            Me.columnONaPokladne = New Global.System.Data.DataColumn("ONaPokladne", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnONaPokladne)
            Me.columnOZtrataSmlNastaveni = New Global.System.Data.DataColumn("OZtrataSmlNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOZtrataSmlNastaveni)
            Me.columnODPHMensiNastaveni = New Global.System.Data.DataColumn("ODPHMensiNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnODPHMensiNastaveni)
            Me.columnODPHVetsiNastaveni = New Global.System.Data.DataColumn("ODPHVetsiNastaveni", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnODPHVetsiNastaveni)
            Me.columnOCestaZalozyNastaveni = New Global.System.Data.DataColumn("OCestaZalozyNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOCestaZalozyNastaveni)
            Me.columnOCestaZalohy2Nastaveni = New Global.System.Data.DataColumn("OCestaZalohy2Nastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOCestaZalohy2Nastaveni)
            Me.columnOOstatniNastaveni = New Global.System.Data.DataColumn("OOstatniNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOOstatniNastaveni)
            Me.columnOOstatni2Nastaveni = New Global.System.Data.DataColumn("OOstatni2Nastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOOstatni2Nastaveni)
            Me.columnOPrevodDoVaPNastaveni = New Global.System.Data.DataColumn("OPrevodDoVaPNastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOPrevodDoVaPNastaveni)
            Me.columnOOstatni3Nastaveni = New Global.System.Data.DataColumn("OOstatni3Nastaveni", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOOstatni3Nastaveni)
            Me.columnOOPVydalNastaveni = New Global.System.Data.DataColumn("OOPVydalNastaveni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOOPVydalNastaveni)
            Me.columnOReklamacniLhuta = New Global.System.Data.DataColumn("OReklamacniLhuta", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOReklamacniLhuta)
            Me.columnMProvizeProdej = New Global.System.Data.DataColumn("MProvizeProdej", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMProvizeProdej)
            Me.columnOInternet1 = New Global.System.Data.DataColumn("OInternet1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOInternet1)
            Me.columnOInternet2 = New Global.System.Data.DataColumn("OInternet2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOInternet2)
            Me.columnOVIP = New Global.System.Data.DataColumn("OVIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOVIP)
            Me.columnOVIPMinCastka = New Global.System.Data.DataColumn("OVIPMinCastka", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOVIPMinCastka)
            Me.columnOVIPSkupina = New Global.System.Data.DataColumn("OVIPSkupina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOVIPSkupina)
            Me.columnOVIPPocetSmluv = New Global.System.Data.DataColumn("OVIPPocetSmluv", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOVIPPocetSmluv)
            Me.columnODatumPoslednihoO = New Global.System.Data.DataColumn("ODatumPoslednihoO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnODatumPoslednihoO)
            Me.columndleZakona = New Global.System.Data.DataColumn("dleZakona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndleZakona)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me._columnID_Nastaveni}, true))
            Me._columnID_Nastaveni.AutoIncrement = true
            Me._columnID_Nastaveni.AutoIncrementSeed = -1
            Me._columnID_Nastaveni.AutoIncrementStep = -1
            Me._columnID_Nastaveni.AllowDBNull = false
            Me._columnID_Nastaveni.ReadOnly = true
            Me._columnID_Nastaveni.Unique = true
            Me.columnZUrokZUrokuNastaveni.MaxLength = 100
            Me.columnZVIPNastaveni.MaxLength = 100
            Me.columnZOstatniNastaveni.MaxLength = 100
            Me.columnZOstatni2Nastaveni.MaxLength = 100
            Me.columnKOstatniNastaveni.MaxLength = 100
            Me.columnKOstatni2Nastaveni.MaxLength = 100
            Me.columnMOstatniNastaveni.MaxLength = 100
            Me.columnMOstatni2Nastaveni.MaxLength = 100
            Me.columnOCestaZalozyNastaveni.MaxLength = 100
            Me.columnOCestaZalohy2Nastaveni.MaxLength = 100
            Me.columnOOstatniNastaveni.MaxLength = 100
            Me.columnOOstatni2Nastaveni.MaxLength = 100
            Me.columnOOPVydalNastaveni.MaxLength = 100
            Me.columnOInternet1.MaxLength = 200
            Me.columnOInternet2.MaxLength = 200
            Me.columnOVIP.MaxLength = 10
            Me.columndleZakona.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNastaveniRow() As NastaveniRow
            Return CType(Me.NewRow,NastaveniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NastaveniRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NastaveniRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent NastaveniRowChanged(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent NastaveniRowChanging(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent NastaveniRowDeleted(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent NastaveniRowDeleting(Me, New NastaveniRowChangeEvent(CType(e.Row,NastaveniRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNastaveniRow(ByVal row As NastaveniRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As _MyDatabase_1DataSet = New _MyDatabase_1DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "NastaveniDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AdresarDataTable
        Inherits Global.System.Data.TypedTableBase(Of AdresarRow)
        
        Private columnKodAdresar As Global.System.Data.DataColumn
        
        Private columnDatumAdresar As Global.System.Data.DataColumn
        
        Private columnJmenoAdresar As Global.System.Data.DataColumn
        
        Private columnPrijmeniAdresar As Global.System.Data.DataColumn
        
        Private columnRCAdresar As Global.System.Data.DataColumn
        
        Private columnOPAdresar As Global.System.Data.DataColumn
        
        Private columnUliceAdresar As Global.System.Data.DataColumn
        
        Private columnMestoAdresar As Global.System.Data.DataColumn
        
        Private columnPSCAdresar As Global.System.Data.DataColumn
        
        Private columnPoznamkaAdresar As Global.System.Data.DataColumn
        
        Private columnVIPAdresar As Global.System.Data.DataColumn
        
        Private columnPoznamka2Adresar As Global.System.Data.DataColumn
        
        Private _columnID_Adresar As Global.System.Data.DataColumn
        
        Private columnOPVydalAdresar As Global.System.Data.DataColumn
        
        Private columnOPPlatnostDoAdresar As Global.System.Data.DataColumn
        
        Private columnMistoNarozeniAdresar As Global.System.Data.DataColumn
        
        Private columnPocetSmluvAdresar As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AdresarRowChanging As AdresarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AdresarRowChanged As AdresarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AdresarRowDeleting As AdresarRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event AdresarRowDeleted As AdresarRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Adresar"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KodAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKodAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DatumAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JmenoAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJmenoAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrijmeniAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrijmeniAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RCAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UliceAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUliceAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MestoAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMestoAdresar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PSCAdresarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSCAdresar
            End Get
        End Property
        
    End Class
    
End Class
