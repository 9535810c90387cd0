' Declares part of a Windows Forms form class: a component container, data-grid text-box columns
' named after address fields, text boxes and labels for the creation and change user and date,
' four Boolean flags and two untyped lists. Every control field is Friend WithEvents, so code
' anywhere in the assembly can reach it, and methods can attach to its events with Handles
' clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fmAdressBearb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as Nothing, and no member shown here assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each column field is only declared here: nothing shown sets its header, binding or order, so
    ''' it stays Nothing until assigned.
    ''' </summary>
    Friend WithEvents AutotelefonDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer2DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Benutzer4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BerufDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EmailAdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email2AdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email3AdresseDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InitialenDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeburtstagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GeschlechtDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JahrestagDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HobbyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KinderDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPLZGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachGeschaeftDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPLZPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PostfachPrivatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrioritaetDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SpracheDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WebseiteDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents VertraulichkeitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnlageDatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AnlageUsrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AenderDatDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AenderUsrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' These four text boxes share their name endings with the AnlageUsr, AnlageDat, AenderUsr and
    ''' AenderDat grid columns, and lbAnlage and lbAender carry the same stems.
    ''' </summary>
    Friend WithEvents tbAnlageUsr As System.Windows.Forms.TextBox
    Friend WithEvents tbAnlageDat As System.Windows.Forms.TextBox
    Friend WithEvents lbAender As System.Windows.Forms.Label
    Friend WithEvents tbAenderUsr As System.Windows.Forms.TextBox
    Friend WithEvents tbAenderDat As System.Windows.Forms.TextBox
    Friend WithEvents lbAnlage As System.Windows.Forms.Label

    ''' <summary>
    ''' Visual Basic initialises Boolean fields to False, so any test of these four flags before
    ''' they are assigned sees False.
    ''' </summary>
    Private bAddingNew As Boolean
    Private bAddMode As Boolean
    Private bUpdateOK As Boolean
    Private bCancelAdd As Boolean
    ''' <summary>
    ''' Both lists are ArrayList, so items are stored as Object and need a cast when read; each
    ''' stays Nothing until assigned, so calling Add or Count before that throws
    ''' NullReferenceException.
    ''' </summary>
    Private pArrTelefonNummern As ArrayList
    Private pArrTelefonTextBoxen As ArrayList

End Class
