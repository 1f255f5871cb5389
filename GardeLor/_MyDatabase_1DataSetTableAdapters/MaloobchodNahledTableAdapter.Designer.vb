Namespace _MyDatabase_1DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
     Global.System.ComponentModel.ToolboxItem(True), _
     Global.System.ComponentModel.DataObjectAttribute(True), _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    Public Class MaloobchodNahledTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private WithEvents _adapter As Global.System.Data.SqlServerCe.SqlCeDataAdapter

        Private _connection As Global.System.Data.SqlServerCe.SqlCeConnection

        Private _transaction As Global.System.Data.SqlServerCe.SqlCeTransaction

        Private _commandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand

        Private _clearBeforeFill As Boolean

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlServerCe.SqlCeDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Connection() As Global.System.Data.SqlServerCe.SqlCeConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeConnection)
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), Global.System.Data.SqlServerCe.SqlCeCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Property Transaction() As Global.System.Data.SqlServerCe.SqlCeTransaction
            Get
                Return Me._transaction
            End Get
            Set(ByVal value As Global.System.Data.SqlServerCe.SqlCeTransaction)
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing) _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlServerCe.SqlCeCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlServerCe.SqlCeDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MaloobchodNahled"
            tableMapping.ColumnMappings.Add("ID-Mal", "ID-Mal")
            tableMapping.ColumnMappings.Add("DatumNakupuMal", "DatumNakupuMal")
            tableMapping.ColumnMappings.Add("DatumProdejeMal", "DatumProdejeMal")
            tableMapping.ColumnMappings.Add("DatumZruseniMal", "DatumZruseniMal")
            tableMapping.ColumnMappings.Add("PredmetMal", "PredmetMal")
            tableMapping.ColumnMappings.Add("PoznamkaMal", "PoznamkaMal")
            tableMapping.ColumnMappings.Add("Poznamka2Mal", "Poznamka2Mal")
            tableMapping.ColumnMappings.Add("StavMal", "StavMal")
            tableMapping.ColumnMappings.Add("FaCisloMal", "FaCisloMal")
            tableMapping.ColumnMappings.Add("UctovalMal", "UctovalMal")
            tableMapping.ColumnMappings.Add("DokladMal", "DokladMal")
            tableMapping.ColumnMappings.Add("NakupMalBezDPH", "NakupMalBezDPH")
            tableMapping.ColumnMappings.Add("NakupMalDPH", "NakupMalDPH")
            tableMapping.ColumnMappings.Add("NakupMalSDPH", "NakupMalSDPH")
            tableMapping.ColumnMappings.Add("NakupMalBezDPHc", "NakupMalBezDPHc")
            tableMapping.ColumnMappings.Add("NakupMalDPHc", "NakupMalDPHc")
            tableMapping.ColumnMappings.Add("NakupMalSDPHc", "NakupMalSDPHc")
            tableMapping.ColumnMappings.Add("KusuMal", "KusuMal")
            tableMapping.ColumnMappings.Add("ProdejMalBezDPH", "ProdejMalBezDPH")
            tableMapping.ColumnMappings.Add("ProdejMalDPH", "ProdejMalDPH")
            tableMapping.ColumnMappings.Add("ProdejMalSPDH", "ProdejMalSPDH")
            tableMapping.ColumnMappings.Add("ProdejMalBezDPHc", "ProdejMalBezDPHc")
            tableMapping.ColumnMappings.Add("ProdejMalDPHc", "ProdejMalDPHc")
            tableMapping.ColumnMappings.Add("ProdejMalSDPHc", "ProdejMalSDPHc")
            tableMapping.ColumnMappings.Add("Nazev", "Nazev")
            tableMapping.ColumnMappings.Add("NazevDod", "NazevDod")
            tableMapping.ColumnMappings.Add("KodDodavateleMal", "KodDodavateleMal")
            tableMapping.ColumnMappings.Add("EanMal", "EanMal")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlServerCe.SqlCeConnection()
            Me._connection.ConnectionString = Global.GardeLor.My.MySettings.Default.DataConnectionString
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlServerCe.SqlCeCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        Maloobchod.[ID-Mal], Maloobchod.DatumNakupuMal, Maloobchod.DatumProd" & _
                "ejeMal, Maloobchod.DatumZruseniMal, Maloobchod.PredmetMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "    Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.StavMal, Maloobc" & _
                "hod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        Maloobchod.NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSD" & _
                "PH, Maloobchod.NakupMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Ma" & _
                "loobchod.NakupMalSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobc" & _
                "hod.ProdejMalDPH, Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.Prod" & _
                "ejMalBezDPHc, Maloobchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.N" & _
                "azev, MaloobchodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDod" & _
                "avateleMal, Maloobchod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Maloobchod INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        MaloobchodSkupiny ON Maloobchod.KodSkupinyMal = MaloobchodSkupiny.[ID-Skupi" & _
                "ny] INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         MaloobchodDodavatele ON Maloobchod.KodDodavateleM" & _
                "al = MaloobchodDodavatele.[ID-Dod]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Maloobchod.DatumNakupuMal BETW" & _
                "EEN @Param1 AND @Param2) AND (Maloobchod.PredmetMal LIKE @Param3) AND (Maloobcho" & _
                "d.StavMal LIKE @Param4) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (Maloobchod.FaCisloMal LIKE @Par" & _
                "am5) AND (Maloobchod.UctovalMal LIKE @Param6) AND (Maloobchod.DokladMal LIKE @Pa" & _
                "ram7) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (MaloobchodSkupiny.Nazev LIKE @Param8) AND (MaloobchodDo" & _
                "davatele.NazevDod LIKE @Param9)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY Maloobchod.[ID-Mal], Maloobchod.DatumNak" & _
                "upuMal, Maloobchod.DatumProdejeMal, Maloobchod.DatumZruseniMal, Maloobchod.Predmet" & _
                "Mal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.Stav" & _
                "Mal, Maloobchod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod" & _
                ".NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSDPH, Maloobchod.Nak" & _
                "upMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.NakupM" & _
                "alSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobchod.ProdejMalDPH" & _
                ", Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.ProdejMalBezDPHc, Maloo" & _
                "bchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.Nazev, Maloobc" & _
                "hodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDodavateleMal, Maloobc" & _
                "hod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Maloobchod.[ID-Mal] DESC"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumNakupuMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumNakupuMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param3", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "PredmetMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param4", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "StavMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param5", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "FaCisloMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param6", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "UctovalMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param7", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DokladMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param8", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "Nazev", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param9", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "NazevDod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT        Maloobchod.[ID-Mal], Maloobchod.DatumNakupuMal, Maloobchod.DatumProd" & _
                "ejeMal, Maloobchod.DatumZruseniMal, Maloobchod.PredmetMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "    Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.StavMal, Maloobc" & _
                "hod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        Maloobchod.NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSD" & _
                "PH, Maloobchod.NakupMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Ma" & _
                "loobchod.NakupMalSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobc" & _
                "hod.ProdejMalDPH, Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.Prod" & _
                "ejMalBezDPHc, Maloobchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.N" & _
                "azev, MaloobchodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDod" & _
                "avateleMal, Maloobchod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Maloobchod INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        MaloobchodSkupiny ON Maloobchod.KodSkupinyMal = MaloobchodSkupiny.[ID-Skupi" & _
                "ny] INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         MaloobchodDodavatele ON Maloobchod.KodDodavateleM" & _
                "al = MaloobchodDodavatele.[ID-Dod]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Maloobchod.PredmetMal LIKE @Pa" & _
                "ram3) AND (Maloobchod.StavMal LIKE @Param4) AND (Maloobchod.FaCisloMal LIKE @Par" & _
                "am5) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (Maloobchod.UctovalMal LIKE @Param6) AND (Maloobchod.Dokla" & _
                "dMal LIKE @Param7) AND (MaloobchodSkupiny.Nazev LIKE @Param8) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      " & _
                "   (MaloobchodDodavatele.NazevDod LIKE @Param9) AND (Maloobchod.DatumProdejeMal B" & _
                "ETWEEN @Param1 AND @Param2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY Maloobchod.[ID-Mal], Maloobchod.DatumNak" & _
                "upuMal, Maloobchod.DatumProdejeMal, Maloobchod.DatumZruseniMal, Maloobchod.Predmet" & _
                "Mal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.Stav" & _
                "Mal, Maloobchod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod" & _
                ".NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSDPH, Maloobchod.Nak" & _
                "upMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.NakupM" & _
                "alSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobchod.ProdejMalDPH" & _
                ", Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.ProdejMalBezDPHc, Maloo" & _
                "bchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.Nazev, Maloobc" & _
                "hodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDodavateleMal, Maloobc" & _
                "hod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Maloobchod.[ID-Mal] DESC"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param3", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "PredmetMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param4", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "StavMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param5", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "FaCisloMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param6", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "UctovalMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param7", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DokladMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param8", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "Nazev", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param9", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "NazevDod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumProdejeMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumProdejeMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2) = New Global.System.Data.SqlServerCe.SqlCeCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT        Maloobchod.[ID-Mal], Maloobchod.DatumNakupuMal, Maloobchod.DatumProd" & _
                "ejeMal, Maloobchod.DatumZruseniMal, Maloobchod.PredmetMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     " & _
                "    Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.StavMal, Maloobc" & _
                "hod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        Maloobchod.NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSD" & _
                "PH, Maloobchod.NakupMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Ma" & _
                "loobchod.NakupMalSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobc" & _
                "hod.ProdejMalDPH, Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.Prod" & _
                "ejMalBezDPHc, Maloobchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.N" & _
                "azev, MaloobchodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDod" & _
                "avateleMal, Maloobchod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM            Maloobchod INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                 " & _
                "        MaloobchodSkupiny ON Maloobchod.KodSkupinyMal = MaloobchodSkupiny.[ID-Skupi" & _
                "ny] INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         MaloobchodDodavatele ON Maloobchod.KodDodavateleM" & _
                "al = MaloobchodDodavatele.[ID-Dod]" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WHERE        (Maloobchod.PredmetMal LIKE @Pa" & _
                "ram3) AND (Maloobchod.StavMal LIKE @Param4) AND (Maloobchod.FaCisloMal LIKE @Par" & _
                "am5) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         (Maloobchod.UctovalMal LIKE @Param6) AND (Maloobchod.Dokla" & _
                "dMal LIKE @Param7) AND (MaloobchodSkupiny.Nazev LIKE @Param8) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      " & _
                "   (MaloobchodDodavatele.NazevDod LIKE @Param9) AND (Maloobchod.DatumZruseniMal BE" & _
                "TWEEN @Param1 AND @Param2)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY Maloobchod.[ID-Mal], Maloobchod.DatumNak" & _
                "upuMal, Maloobchod.DatumProdejeMal, Maloobchod.DatumZruseniMal, Maloobchod.Predmet" & _
                "Mal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.PoznamkaMal, Maloobchod.Poznamka2Mal, Maloobchod.Stav" & _
                "Mal, Maloobchod.FaCisloMal, Maloobchod.UctovalMal, Maloobchod.DokladMal, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod" & _
                ".NakupMalBezDPH, Maloobchod.NakupMalDPH, Maloobchod.NakupMalSDPH, Maloobchod.Nak" & _
                "upMalBezDPHc, Maloobchod.NakupMalDPHc, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.NakupM" & _
                "alSDPHc, Maloobchod.KusuMal, Maloobchod.ProdejMalBezDPH, Maloobchod.ProdejMalDPH" & _
                ", Maloobchod.ProdejMalSPDH, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.ProdejMalBezDPHc, Maloo" & _
                "bchod.ProdejMalDPHc, Maloobchod.ProdejMalSDPHc, MaloobchodSkupiny.Nazev, Maloobc" & _
                "hodDodavatele.NazevDod, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                         Maloobchod.KodDodavateleMal, Maloobc" & _
                "hod.EanMal" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY Maloobchod.[ID-Mal] DESC"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param3", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "PredmetMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param4", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "StavMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param5", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "FaCisloMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param6", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "UctovalMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param7", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DokladMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param8", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "Nazev", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param9", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, True, 0, 0, "NazevDod", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param1", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumZruseniMal", Global.System.Data.DataRowVersion.Current, Nothing))
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlServerCe.SqlCeParameter("@Param2", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, True, 0, 0, "DatumZruseniMal", Global.System.Data.DataRowVersion.Current, Nothing))
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable, ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date), ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param9, String)
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData(ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date), ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String) As _MyDatabase_1DataSet.MaloobchodNahledDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param9, String)
            End If
            Dim dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable = New _MyDatabase_1DataSet.MaloobchodNahledDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overridable Overloads Function FillBy(ByVal dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param9, String)
            End If
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overridable Overloads Function GetDataBy(ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date)) As _MyDatabase_1DataSet.MaloobchodNahledDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param9, String)
            End If
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable = New _MyDatabase_1DataSet.MaloobchodNahledDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, False)> _
        Public Overridable Overloads Function FillBy1(ByVal dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable, ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param9, String)
            End If
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], False)> _
        Public Overridable Overloads Function GetDataBy1(ByVal Param3 As String, ByVal Param4 As String, ByVal Param5 As String, ByVal Param6 As String, ByVal Param7 As String, ByVal Param8 As String, ByVal Param9 As String, ByVal Param1 As System.Nullable(Of Date), ByVal Param2 As System.Nullable(Of Date)) As _MyDatabase_1DataSet.MaloobchodNahledDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Param3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(Param3, String)
            End If
            If (Param4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(Param4, String)
            End If
            If (Param5 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(Param5, String)
            End If
            If (Param6 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(Param6, String)
            End If
            If (Param7 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(4).Value = CType(Param7, String)
            End If
            If (Param8 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(5).Value = CType(Param8, String)
            End If
            If (Param9 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(6).Value = CType(Param9, String)
            End If
            If (Param1.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(7).Value = CType(Param1.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Param2.HasValue = True) Then
                Me.Adapter.SelectCommand.Parameters(8).Value = CType(Param2.Value, Date)
            Else
                Me.Adapter.SelectCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As _MyDatabase_1DataSet.MaloobchodNahledDataTable = New _MyDatabase_1DataSet.MaloobchodNahledDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class

End Namespace
