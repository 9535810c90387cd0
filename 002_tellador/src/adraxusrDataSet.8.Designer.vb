Option Strict Off
Option Explicit On

Partial Public Class adraxusrDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbSuccAdrRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Titel() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.TitelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'Titel' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.TitelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrasseGeschaeft() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrasseGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrasseGeschaeft' in Tabelle 'tbSuccAdr' hat den DBNull-Wert."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrasseGeschaeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrasseGeschaeft2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrasseGeschaeft2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrasseGeschaeft2' in Tabelle 'tbSuccAdr' hat den DBNull-Wert"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrasseGeschaeft2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrasseGeschaeft3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrasseGeschaeft3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrasseGeschaeft3' in Tabelle 'tbSuccAdr' hat den DBNull-Wert"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrasseGeschaeft3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionGeschaeft() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.RegionGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'RegionGeschaeft' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.RegionGeschaeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLZGeschaeft() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.PLZGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'PLZGeschaeft' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PLZGeschaeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrtGeschaeft() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.OrtGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'OrtGeschaeft' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.OrtGeschaeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LandGeschaeft() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.LandGeschaeftColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'LandGeschaeft' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.LandGeschaeftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrassePrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrassePrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrassePrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrassePrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrassePrivat2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrassePrivat2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrassePrivat2' in Tabelle 'tbSuccAdr' hat den DBNull-Wert."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrassePrivat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StrassePrivat3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.StrassePrivat3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'StrassePrivat3' in Tabelle 'tbSuccAdr' hat den DBNull-Wert."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.StrassePrivat3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionPrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.RegionPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'RegionPrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.RegionPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PLZPrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.PLZPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'PLZPrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PLZPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrtPrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.OrtPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'OrtPrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.OrtPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LandPrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.LandPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'LandPrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.LandPrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitereStrasse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitereStrasseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeitereStrasse' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitereStrasseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitereStrasse2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitereStrasse2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeitereStrasse2' in Tabelle 'tbSuccAdr' hat den DBNull-Wert."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitereStrasse2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitereStrasse3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitereStrasse3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeitereStrasse3' in Tabelle 'tbSuccAdr' hat den DBNull-Wert."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitereStrasse3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitereRegion() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitereRegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeitereRegion' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitereRegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeiterePLZ() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeiterePLZColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeiterePLZ' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeiterePLZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeitererOrt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeitererOrtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeitererOrt' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeitererOrtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WeiteresLand() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.WeiteresLandColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'WeiteresLand' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeiteresLandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Privat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.PrivatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'Privat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PrivatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Abteilung() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.AbteilungColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'Abteilung' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.AbteilungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Position() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.PositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'Position' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vorgesetzter() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.VorgesetzterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'Vorgesetzter' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.VorgesetzterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TelefonPrivat() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbSuccAdr.TelefonPrivatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte 'TelefonPrivat' in Tabelle 'tbSuccAdr' hat den DBNull-Wert.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.TelefonPrivatColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
