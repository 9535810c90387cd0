' Provides read-only table adapters for the garriMex database. Each subclass passes a fixed SELECT
' statement to the shared generic base, which builds a single OleDbDataAdapter on first use and
' fills the typed table it is given. The connection string is read from the settings only when
' that adapter is built, so a later change does not reach an adapter that already exists.
Namespace garrimexDataSetTableAdapters

    ' Die Lese-Adapter der garriMex-Datenbank: Fill mit der SELECT-Anweisung des jeweiligen Adapters
    Public MustInherit Class garriMexLeseAdapter(Of T As DataTable)
        Inherits Global.System.ComponentModel.Component

        Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

        Private ReadOnly _select As String

        Protected Sub New(ByVal strSelect As String)
            MyBase.New
            _select = strSelect
            ' Clearing is the default, so repeated Fill calls replace the rows instead of adding
            ' them a second time.
            Me.ClearBeforeFill = True
        End Sub

        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                ' The connection is created here but not opened; DataAdapter.Fill opens a closed
                ' connection itself and closes it again afterwards.
                If (Me._adapter Is Nothing) Then
                    Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand(_select, _
                        New Global.System.Data.OleDb.OleDbConnection(Global.tellador.My.MySettings.Default.garriMexConnectionString)))
                End If
                Return Me._adapter
            End Get
        End Property

        Public Property ClearBeforeFill() As Boolean

        Public Overridable Function Fill(ByVal dataTable As T) As Integer
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            ' Returns the number of rows the adapter added.
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Public Class tbHerstellerTableAdapter
        Inherits garriMexLeseAdapter(Of garrimexDataSet.tbHerstellerDataTable)
        Public Sub New()
            MyBase.New("SELECT HerstellerNr, HerstellerName FROM tbHersteller ORDER BY HerstellerName")
        End Sub
    End Class

    Public Class viHerstellerDruckformTableAdapter
        Inherits garriMexLeseAdapter(Of garrimexDataSet.viHerstellerDruckformDataTable)
        Public Sub New()
            MyBase.New("SELECT HerstellerNr, HerstellerName, FormNr, FormName, QuerFlag, BestellNr, DefaultFontSize FROM viHerstellerDruckform ORDER BY FormName")
        End Sub
    End Class

    Public Class viHerstellerRegisternameTableAdapter
        Inherits garriMexLeseAdapter(Of garrimexDataSet.viHerstellerRegisternameDataTable)
        Public Sub New()
            MyBase.New("SELECT HerstellerNr, HerstellerName, RegisterNr, RegisterName FROM viHerstellerRegistername ORDER BY RegisterName")
        End Sub
    End Class

End Namespace
