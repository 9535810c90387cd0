Namespace adraxusrDataSetTableAdapters
    
    Partial Public Class tbSuccAdrTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = True
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ' Einfuegen, Aendern und Loeschen mit vollstaendiger Parallelitaetspruefung, Parameter nach Position:
        ' INSERT 0-75 die Spalten ohne AdrId; UPDATE 0-75 neue Werte, 76 AdrId, danach je Spalte (IsNull, Original);
        ' DELETE 0 AdrId, danach je Spalte (IsNull, Original)
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "tbSuccAdr"
            Dim cols As New List(Of String)
            For Each col As Global.System.Data.DataColumn In New adraxusrDataSet.tbSuccAdrDataTable().Columns
                tableMapping.ColumnMappings.Add(col.ColumnName, col.ColumnName)
                If col.ColumnName <> "AdrId" Then cols.Add(col.ColumnName)
            Next
            Me._adapter.TableMappings.Add(tableMapping)
            Dim strWhere As String = "((AdrId = ?)"
            For Each col As String In cols
                strWhere &= " AND ((? = 1 AND " & col & " IS NULL) OR (" & col & " = ?))"
            Next
            Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO tbSuccAdr (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", cols.Select(Function(c) "?")) & ")", cols, True, False)
            Me._adapter.UpdateCommand = Me.NewCommand("UPDATE tbSuccAdr SET " & String.Join(", ", cols.Select(Function(c) c & " = ?")) & " WHERE " & strWhere & ")", cols, True, True)
            Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM tbSuccAdr WHERE " & strWhere & ")", cols, False, True)
        End Sub
        
        Private Function NewCommand(ByVal strSQL As String, ByVal cols As List(Of String), ByVal bNewValues As Boolean, ByVal bWhere As Boolean) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As New Global.System.Data.OleDb.OleDbCommand(strSQL, Me.Connection)
            If bNewValues Then
                For Each col As String In cols
                    cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter With {.ParameterName = col, .SourceColumn = col})
                Next
            End If
            If bWhere Then
                cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter With {.ParameterName = "Original_AdrId", .SourceColumn = "AdrId", .SourceVersion = Global.System.Data.DataRowVersion.Original})
                For Each col As String In cols
                    cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter With {.ParameterName = "IsNull_" & col, .SourceColumn = col, .SourceColumnNullMapping = True, .SourceVersion = Global.System.Data.DataRowVersion.Original})
                    cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter With {.ParameterName = "Original_" & col, .SourceColumn = col, .SourceVersion = Global.System.Data.DataRowVersion.Original})
                Next
            End If
            Return cmd
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.tellador.My.MySettings.Default.adraxUsrConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT AdrId, Suchbegriff, Firma, Anrede, Nachname, Suffix, Vorname, WeitereVornamen, Titel, " & _
                "StrasseGeschaeft, StrasseGeschaeft2, StrasseGeschaeft3, RegionGeschaeft, PLZGeschaeft, " & _
                "OrtGeschaeft, LandGeschaeft, StrassePrivat, StrassePrivat2, StrassePrivat3, RegionPrivat, " & _
                "PLZPrivat, OrtPrivat, LandPrivat, WeitereStrasse, WeitereStrasse2, WeitereStrasse3, WeitereRegion, " & _
                "WeiterePLZ, WeitererOrt, WeiteresLand, Privat, Abteilung, Position, Vorgesetzter, TelefonPrivat, " & _
                "TelefonPrivat2, FaxPrivat, TelefonGeschaeft, TelefonGeschaeft2, TelefonZentraleGeschaeft, " & _
                "FaxGeschaeft, TelefonAssistent, WeiteresFax, WeiteresTelefon, Mobiltelefon, Mobiltelefon2, Pager, " & _
                "Autotelefon, Benutzer1, Benutzer2, Benutzer3, Benutzer4, Beruf, EmailAdresse, Email2Adresse, " & _
                "Email3Adresse, Initialen, Geburtstag, Geschlecht, Jahrestag, Hobby, Kinder, PostfachPLZGeschaeft, " & _
                "PostfachGeschaeft, PostfachPLZPrivat, PostfachPrivat, Prioritaet, Sprache, Webseite, " & _
                "Vertraulichkeit, HauptTelefon, ISDN, Partner, AnlageDat, AnlageUsr, AenderDat, AenderUsr FROM tbSuccAdr"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Overloads Function Fill(ByVal dataTable As adraxusrDataSet.tbSuccAdrDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Overloads Function GetData() As adraxusrDataSet.tbSuccAdrDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As adraxusrDataSet.tbSuccAdrDataTable = New adraxusrDataSet.tbSuccAdrDataTable()
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataTable As adraxusrDataSet.tbSuccAdrDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataSet As adraxusrDataSet) As Integer
            Return Me.Adapter.Update(dataSet, "tbSuccAdr")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
        Public Overridable Overloads Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
End Namespace
