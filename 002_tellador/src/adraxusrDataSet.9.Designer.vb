Option Strict Off
Option Explicit On

Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub tbPrintLinesRowChangeEventHandler(ByVal sender As Object, ByVal e As tbPrintLinesRowChangeEvent)
    
    Public Delegate Sub tbRegisterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbRegisterRowChangeEvent)
    
    Public Delegate Sub tbSuccAdrRowChangeEventHandler(ByVal sender As Object, ByVal e As tbSuccAdrRowChangeEvent)
    
    Public Delegate Sub tbRegisterBuchstabeRowChangeEventHandler(ByVal sender As Object, ByVal e As tbRegisterBuchstabeRowChangeEvent)
    
    Partial Public Class tbSuccAdrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonPrivat2Null()
            Me(Me.tabletbSuccAdr.TelefonPrivat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.FaxPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxPrivatNull()
            Me(Me.tabletbSuccAdr.FaxPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonGeschaeftNull()
            Me(Me.tabletbSuccAdr.TelefonGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonGeschaeft2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonGeschaeft2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonGeschaeft2Null()
            Me(Me.tabletbSuccAdr.TelefonGeschaeft2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonZentraleGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonZentraleGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonZentraleGeschaeftNull()
            Me(Me.tabletbSuccAdr.TelefonZentraleGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.FaxGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxGeschaeftNull()
            Me(Me.tabletbSuccAdr.FaxGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefonAssistentNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.TelefonAssistentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefonAssistentNull()
            Me(Me.tabletbSuccAdr.TelefonAssistentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeiteresFaxNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeiteresFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeiteresFaxNull()
            Me(Me.tabletbSuccAdr.WeiteresFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeiteresTelefonNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WeiteresTelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeiteresTelefonNull()
            Me(Me.tabletbSuccAdr.WeiteresTelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobiltelefonNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.MobiltelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobiltelefonNull()
            Me(Me.tabletbSuccAdr.MobiltelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobiltelefon2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Mobiltelefon2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobiltelefon2Null()
            Me(Me.tabletbSuccAdr.Mobiltelefon2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPagerNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PagerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPagerNull()
            Me(Me.tabletbSuccAdr.PagerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutotelefonNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AutotelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutotelefonNull()
            Me(Me.tabletbSuccAdr.AutotelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenutzer1Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Benutzer1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenutzer1Null()
            Me(Me.tabletbSuccAdr.Benutzer1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenutzer2Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Benutzer2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenutzer2Null()
            Me(Me.tabletbSuccAdr.Benutzer2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenutzer3Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Benutzer3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenutzer3Null()
            Me(Me.tabletbSuccAdr.Benutzer3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBenutzer4Null() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Benutzer4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBenutzer4Null()
            Me(Me.tabletbSuccAdr.Benutzer4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBerufNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.BerufColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBerufNull()
            Me(Me.tabletbSuccAdr.BerufColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailAdresseNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.EmailAdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailAdresseNull()
            Me(Me.tabletbSuccAdr.EmailAdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail2AdresseNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Email2AdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail2AdresseNull()
            Me(Me.tabletbSuccAdr.Email2AdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmail3AdresseNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.Email3AdresseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmail3AdresseNull()
            Me(Me.tabletbSuccAdr.Email3AdresseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInitialenNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.InitialenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInitialenNull()
            Me(Me.tabletbSuccAdr.InitialenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeburtstagNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.GeburtstagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeburtstagNull()
            Me(Me.tabletbSuccAdr.GeburtstagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGeschlechtNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.GeschlechtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGeschlechtNull()
            Me(Me.tabletbSuccAdr.GeschlechtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJahrestagNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.JahrestagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJahrestagNull()
            Me(Me.tabletbSuccAdr.JahrestagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHobbyNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.HobbyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHobbyNull()
            Me(Me.tabletbSuccAdr.HobbyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKinderNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.KinderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKinderNull()
            Me(Me.tabletbSuccAdr.KinderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostfachPLZGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PostfachPLZGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostfachPLZGeschaeftNull()
            Me(Me.tabletbSuccAdr.PostfachPLZGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostfachGeschaeftNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PostfachGeschaeftColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostfachGeschaeftNull()
            Me(Me.tabletbSuccAdr.PostfachGeschaeftColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostfachPLZPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PostfachPLZPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostfachPLZPrivatNull()
            Me(Me.tabletbSuccAdr.PostfachPLZPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostfachPrivatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PostfachPrivatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostfachPrivatNull()
            Me(Me.tabletbSuccAdr.PostfachPrivatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrioritaetNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PrioritaetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrioritaetNull()
            Me(Me.tabletbSuccAdr.PrioritaetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpracheNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.SpracheColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpracheNull()
            Me(Me.tabletbSuccAdr.SpracheColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWebseiteNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.WebseiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWebseiteNull()
            Me(Me.tabletbSuccAdr.WebseiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVertraulichkeitNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.VertraulichkeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVertraulichkeitNull()
            Me(Me.tabletbSuccAdr.VertraulichkeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHauptTelefonNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.HauptTelefonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHauptTelefonNull()
            Me(Me.tabletbSuccAdr.HauptTelefonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsISDNNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.ISDNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetISDNNull()
            Me(Me.tabletbSuccAdr.ISDNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartnerNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.PartnerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartnerNull()
            Me(Me.tabletbSuccAdr.PartnerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnlageDatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AnlageDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnlageDatNull()
            Me(Me.tabletbSuccAdr.AnlageDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnlageUsrNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AnlageUsrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnlageUsrNull()
            Me(Me.tabletbSuccAdr.AnlageUsrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAenderDatNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AenderDatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAenderDatNull()
            Me(Me.tabletbSuccAdr.AenderDatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAenderUsrNull() As Boolean
            Return Me.IsNull(Me.tabletbSuccAdr.AenderUsrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAenderUsrNull()
            Me(Me.tabletbSuccAdr.AenderUsrColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterBuchstabeRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbRegisterBuchstabe As tbRegisterBuchstabeDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbRegisterBuchstabe = CType(Me.Table,tbRegisterBuchstabeDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterNr() As Byte
            Get
                Return CType(Me(Me.tabletbRegisterBuchstabe.RegisterNrColumn),Byte)
            End Get
            Set
                Me(Me.tabletbRegisterBuchstabe.RegisterNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisterBuchstabe() As String
            Get
                Return CType(Me(Me.tabletbRegisterBuchstabe.RegisterBuchstabeColumn),String)
            End Get
            Set
                Me(Me.tabletbRegisterBuchstabe.RegisterBuchstabeColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbPrintLinesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbPrintLinesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbPrintLinesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbPrintLinesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbRegisterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbRegisterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbRegisterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbSuccAdrRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbSuccAdrRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbSuccAdrRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbSuccAdrRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tbRegisterBuchstabeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbRegisterBuchstabeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbRegisterBuchstabeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbRegisterBuchstabeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
