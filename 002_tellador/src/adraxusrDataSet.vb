' Exposes each column of one tbSuccAdr record as a String property, so callers read and write
' contact and personal fields without indexing the row themselves. Every property uses the same
' pattern. The getter fetches the raw Object through the row's default indexer, using a column
' object taken from tabletbSuccAdr, and converts it to String. It turns the conversion failure
' raised by a DBNull cell into a StrongTypingException, and the setter writes back through the
' same indexer. The properties share only the row itself, and no call order between them is
' required.
Option Strict Off
Partial Public Class adraxusrDataSet
    Inherits DataSet
    Partial Public Class tbSuccAdrRow
        Inherits DataRow

        ''' <summary>
        ''' A cell that was never set or was loaded as NULL holds DBNull.Value. Converting DBNull to
        ''' String with CType raises InvalidCastException, which the Catch below turns into a typed
        ''' exception. The debugger attribute makes the debugger step over this accessor instead of
        ''' stopping inside it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonPrivat2() As String
            Get
                ' The Try separates a null cell from a real value: when a second private number is
                ' stored as text, the cast succeeds and that string is returned.
                Try
                    Return CType(Me(Me.tabletbSuccAdr.TelefonPrivat2Column), String)
                Catch e As System.InvalidCastException
                    ' The new exception keeps the original InvalidCastException as its inner
                    ' exception, so handlers can still see the cause. The German message says the
                    ' value for this column in table tbSuccAdr is DBNull. Callers that may meet
                    ' empty cells must test for DBNull before reading, because this getter throws
                    ' rather than returning Nothing for them.
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'TelefonPrivat2' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer stores the value in the row's current version. Under
                ' standard DataRow behaviour, this moves an Unchanged row to Modified, which a
                ' later data adapter update uses to choose the rows to send.
                Me(Me.tabletbSuccAdr.TelefonPrivat2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Same read pattern as the other columns. The exception here wraps the cast failure that
        ''' the message attributes to a DBNull cell, so it reports a missing value, not a bad fax
        ''' number.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FaxPrivat() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.FaxPrivatColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'FaxPrivat' in Tabelle 'tbSuccAdr' ist DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.FaxPrivatColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Example: a row created with NewRow and given only a name holds DBNull in this column,
        ''' unless the column has a default value. Reading TelefonGeschaeft then fails the cast,
        ''' enters the Catch, and the caller gets a StrongTypingException, not an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonGeschaeft() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.TelefonGeschaeftColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'TelefonGeschaeft' in Tabelle 'tbSuccAdr' ist DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                ' Assigning a business number replaces the cell with no format check here. Any
                ' validation must come from the caller, column constraints or the table's row
                ' events.
                Me(Me.tabletbSuccAdr.TelefonGeschaeftColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The second business number is stored in its own column. Reading it is independent of
        ''' TelefonGeschaeft, so one can be DBNull while the other holds text.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonGeschaeft2() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.TelefonGeschaeft2Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'TelefonGeschaeft2' in Tabelle 'tbSuccAdr' ist DBNull." & _
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.TelefonGeschaeft2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The message literal is split across two lines but forms one sentence naming
        ''' TelefonZentraleGeschaeft. Keep the column name in it in step with the column if either
        ''' is renamed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonZentraleGeschaeft() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.TelefonZentraleGeschaeftColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'TelefonZentraleGeschaeft' in Tabelle 'tbSuccAdr' ist DBNu" & _
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.TelefonZentraleGeschaeftColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Business fax follows the shared rule: a string comes back as is, and DBNull raises
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FaxGeschaeft() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.FaxGeschaeftColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'FaxGeschaeft' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.FaxGeschaeftColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The assistant's number is read through its own column object, so reordering columns in
        ''' the table does not affect this accessor.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TelefonAssistent() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.TelefonAssistentColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'TelefonAssistent' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.TelefonAssistentColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' WeiteresFax and WeiteresTelefon are separate columns. Writing one leaves the other
        ''' untouched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WeiteresFax() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.WeiteresFaxColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'WeiteresFax' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeiteresFaxColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WeiteresTelefon() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.WeiteresTelefonColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'WeiteresTelefon' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.WeiteresTelefonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Mobile numbers are handled as text, so leading zeros or a plus sign stay exactly as
        ''' stored.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mobiltelefon() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.MobiltelefonColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Mobiltelefon' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.MobiltelefonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The second mobile number is optional in the same sense as every column here: it may stay
        ''' DBNull until set, and reading it in that state throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Mobiltelefon2() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Mobiltelefon2Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Mobiltelefon2' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Mobiltelefon2Column) = value
            End Set
        End Property

        ''' <summary>
        ''' Pager reads follow the same convert-or-throw path, and setting it marks the row as
        ''' changed like any other setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Pager() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.PagerColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Pager' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PagerColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The car phone value passes through unchanged in both directions, with no trimming or
        ''' normalisation.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Autotelefon() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.AutotelefonColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Autotelefon' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.AutotelefonColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Benutzer1 through Benutzer4 are four independent free-text columns with identical
        ''' accessors. Code that loops over them must handle a DBNull in each one separately.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Benutzer1() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Benutzer1Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Benutzer1' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Benutzer1Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Benutzer2() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Benutzer2Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Benutzer2' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Benutzer2Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Benutzer3() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Benutzer3Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Benutzer3' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Benutzer3Column) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Benutzer4() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Benutzer4Column), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Benutzer4' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Benutzer4Column) = value
            End Set
        End Property

        ''' <summary>
        ''' The occupation is read as text, and a missing value surfaces as StrongTypingException,
        ''' not as an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Beruf() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.BerufColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Beruf' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.BerufColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The three e-mail properties map to three distinct columns. No check here enforces that
        ''' an address is well formed or that the three differ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EmailAdresse() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.EmailAdresseColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'EmailAdresse' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.EmailAdresseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email2Adresse() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Email2AdresseColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Email2Adresse' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Email2AdresseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Email3Adresse() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.Email3AdresseColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Email3Adresse' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.Email3AdresseColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The initials are not derived from any name column here. They are stored and returned as
        ''' their own value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Initialen() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.InitialenColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Initialen' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.InitialenColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Because the property is typed as String, the birthday is handled as text. Neither
        ''' direction parses it or checks a date range, so the stored form is whatever the caller
        ''' wrote.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Geburtstag() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.GeburtstagColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Geburtstag' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.GeburtstagColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Geschlecht() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.GeschlechtColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Geschlecht' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.GeschlechtColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Jahrestag, like Geburtstag, is text only. Any comparison or sorting by date must convert
        ''' the value outside this row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Jahrestag() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.JahrestagColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Jahrestag' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.JahrestagColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hobby() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.HobbyColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Hobby' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.HobbyColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Kinder is a single string cell, so any structure a caller puts in it is not interpreted
        ''' here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Kinder() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.KinderColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'Kinder' in Tabelle 'tbSuccAdr' ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.KinderColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' The business post-office-box postal code is kept as a string, which preserves leading
        ''' zeros a numeric type would drop. Reading it while DBNull throws, like every other
        ''' accessor in this row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PostfachPLZGeschaeft() As String
            Get
                Try
                    Return CType(Me(Me.tabletbSuccAdr.PostfachPLZGeschaeftColumn), String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("Der Wert für Spalte 'PostfachPLZGeschaeft' in Tabelle 'tbSuccAdr' ist DBNull" & _
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbSuccAdr.PostfachPLZGeschaeftColumn) = value
            End Set
        End Property

    End Class

End Class
