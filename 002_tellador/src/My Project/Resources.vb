' My.Resources ist die Ressourcenklasse a.b.c.Resources (a\b\c\resources.resx) unter ihren anderen Namen:
' My.Resources, My.Resources.Resources/msg/Messages, My.adraxRes, die Aliase msg/m/DruckTexte/TelladorModelleText
' (Projekt-Imports) und die unqualifizierten Namen erreichen alle denselben Ressourcensatz.
Namespace My

    ' Eine Eigenschaft (kein Namespace), damit auch "With My.Resources" geht.
    <HideModuleName()>
    Friend Module MyResources
        ''' <summary>
        ''' Created once when the module is first used, so every alias reaches this one object and
        ''' the string properties below are read only once.
        ''' </summary>
        Friend ReadOnly Property Resources As New adraxRes
    End Module

    ''' <summary>
    ''' Through inheritance every member of the base class is also reachable through My.Resources,
    ''' and this class only adds names.
    ''' </summary>
    Friend Class adraxRes
        Inherits Global.a.b.c.Resources

        ''' <summary>
        ''' Returning Me rather than a new object keeps a single instance, so the values cached at
        ''' construction are shared by every alias.
        ''' </summary>
        Friend ReadOnly Property Resources As adraxRes
            Get
                Return Me
            End Get
        End Property

        Friend ReadOnly Property msg As adraxRes
            Get
                Return Me
            End Get
        End Property

        Friend ReadOnly Property Messages As adraxRes
            Get
                Return Me
            End Get
        End Property

        ''' <summary>
        ''' Built together with the adraxRes instance, so these column names are also fetched once.
        ''' </summary>
        Friend ReadOnly Property ResMisc As New ResMisc

        ' Die Designer setzen "search" als Image: die Bitmap desselben Bildes
        Friend Shadows ReadOnly Property search As System.Drawing.Bitmap
            Get
                Return search1
            End Get
        End Property

        ''' <summary>
        ''' Fetched once when the instance is built, in the UI culture current at that moment, so a
        ''' later culture change is not seen; a key missing from the resources gives Nothing, not an
        ''' exception.
        ''' </summary>
        Friend ReadOnly Property strNameSep As String = ResourceManager.GetString("strNameSep")
        Friend ReadOnly Property strSingleSpace As String = ResourceManager.GetString("strSingleSpace")
        Friend ReadOnly Property strFuelSep As String = ResourceManager.GetString("strFuelSep")
        Friend ReadOnly Property strOpenBrace As String = ResourceManager.GetString("strOpenBrace")
    End Class

    ' Spaltennamen der Tabelle tbSuccAdr
    Friend Class ResMisc
        ''' <summary>
        ''' Looks the key up in the base class's shared ResourceManager, using the current UI
        ''' culture; an unknown key yields Nothing, which a caller would then use as a column name.
        ''' </summary>
        Private Shared Function S(ByVal key As String) As String
            Return Global.a.b.c.Resources.ResourceManager.GetString(key)
        End Function
        ''' <summary>
        ''' Each property name equals its resource key, including the variants ending in an
        ''' underscore, and every value is read once when a ResMisc is created.
        ''' </summary>
        Friend ReadOnly Property c1 As String = S("c1")
        Friend ReadOnly Property c2 As String = S("c2")
        Friend ReadOnly Property c3 As String = S("c3")
        Friend ReadOnly Property c7 As String = S("c7")
        Friend ReadOnly Property c9 As String = S("c9")
        Friend ReadOnly Property c11 As String = S("c11")
        Friend ReadOnly Property c14 As String = S("c14")
        Friend ReadOnly Property c15 As String = S("c15")
        Friend ReadOnly Property c15_ As String = S("c15_")
        Friend ReadOnly Property c21 As String = S("c21")
        Friend ReadOnly Property c22 As String = S("c22")
        Friend ReadOnly Property c28 As String = S("c28")
        Friend ReadOnly Property c29 As String = S("c29")
        Friend ReadOnly Property c30 As String = S("c30")
        Friend ReadOnly Property c39 As String = S("c39")
        Friend ReadOnly Property c40 As String = S("c40")
        Friend ReadOnly Property c42 As String = S("c42")
        Friend ReadOnly Property c43 As String = S("c43")
        Friend ReadOnly Property c46 As String = S("c46")
        Friend ReadOnly Property c47 As String = S("c47")
        Friend ReadOnly Property c50 As String = S("c50")
        Friend ReadOnly Property c51 As String = S("c51")
        Friend ReadOnly Property c51_ As String = S("c51_")
        Friend ReadOnly Property c52 As String = S("c52")
        Friend ReadOnly Property c52_ As String = S("c52_")
        Friend ReadOnly Property c55 As String = S("c55")
        Friend ReadOnly Property c56 As String = S("c56")
        Friend ReadOnly Property c59 As String = S("c59")
        Friend ReadOnly Property c62 As String = S("c62")
        Friend ReadOnly Property c63 As String = S("c63")
        Friend ReadOnly Property c64 As String = S("c64")
        Friend ReadOnly Property c65 As String = S("c65")
        Friend ReadOnly Property c66 As String = S("c66")
        Friend ReadOnly Property c67 As String = S("c67")
        Friend ReadOnly Property c68 As String = S("c68")
        Friend ReadOnly Property c69 As String = S("c69")
        Friend ReadOnly Property c69_ As String = S("c69_")
        Friend ReadOnly Property c70 As String = S("c70")
        Friend ReadOnly Property c71 As String = S("c71")
        Friend ReadOnly Property c73 As String = S("c73")
        Friend ReadOnly Property c74 As String = S("c74")
        Friend ReadOnly Property c75 As String = S("c75")
        Friend ReadOnly Property c76 As String = S("c76")
        Friend ReadOnly Property c77 As String = S("c77")
        Friend ReadOnly Property c78 As String = S("c78")
        Friend ReadOnly Property c79 As String = S("c79")
        Friend ReadOnly Property c80 As String = S("c80")
        Friend ReadOnly Property c81 As String = S("c81")
        Friend ReadOnly Property c82 As String = S("c82")
        Friend ReadOnly Property c83 As String = S("c83")
        Friend ReadOnly Property c84 As String = S("c84")
        Friend ReadOnly Property c85 As String = S("c85")
        Friend ReadOnly Property c86 As String = S("c86")
        Friend ReadOnly Property c87 As String = S("c87")
        Friend ReadOnly Property c88 As String = S("c88")
        Friend ReadOnly Property c89 As String = S("c89")
        Friend ReadOnly Property c90 As String = S("c90")
        Friend ReadOnly Property c91 As String = S("c91")
        Friend ReadOnly Property c92 As String = S("c92")
        Friend ReadOnly Property c93 As String = S("c93")
        Friend ReadOnly Property c94 As String = S("c94")
        Friend ReadOnly Property c95 As String = S("c95")
        Friend ReadOnly Property c96 As String = S("c96")
        Friend ReadOnly Property c97 As String = S("c97")
        Friend ReadOnly Property c98 As String = S("c98")
        Friend ReadOnly Property c100 As String = S("c100")
        Friend ReadOnly Property c630 As String = S("c630")
        Friend ReadOnly Property c631 As String = S("c631")
        Friend ReadOnly Property c632 As String = S("c632")
        Friend ReadOnly Property c641 As String = S("c641")
        Friend ReadOnly Property c641_ As String = S("c641_")
        Friend ReadOnly Property c642 As String = S("c642")
        Friend ReadOnly Property c642_ As String = S("c642_")
        Friend ReadOnly Property c643 As String = S("c643")
        Friend ReadOnly Property c644 As String = S("c644")
        Friend ReadOnly Property c644_ As String = S("c644_")
        Friend ReadOnly Property c645 As String = S("c645")
    End Class

End Namespace

' "Imports tellador.c.m" (fmAdressBearb.3.vb): die Ressourcen ohne Vorsatz
Namespace c
    ''' <summary>
    ''' Declares no members of its own; everything reached through it comes from the base class.
    ''' </summary>
    Friend Class m
        Inherits Global.a.b.c.Resources
    End Class
End Namespace

' "Imports tellador.adraxUtils2" (fmImport.3.vb) und die übrigen Namen ohne Vorsatz
Partial Friend Module adraxUtils2
    ''' <summary>
    ''' Module properties are initialised when the module is first used, so each text is read once
    ''' and then keeps that culture's wording.
    ''' </summary>
    Friend ReadOnly Property strMsgChooseImportFile As String = Global.a.b.c.Resources.strMsgChooseImportFile
    Friend ReadOnly Property strMsgFileTypeNotSupported As String = Global.a.b.c.Resources.strMsgFileTypeNotSupported
    Friend ReadOnly Property strMsgSaveAsNotAssigned As String = Global.a.b.c.Resources.strMsgSaveAsNotAssigned
    Friend ReadOnly Property strQStartImport As String = Global.a.b.c.Resources.strQStartImport
    Friend ReadOnly Property StrMsgImportSuccess As String = Global.a.b.c.Resources.StrMsgImportSuccess
    Friend ReadOnly Property StrMsgCreateSuchbegriff As String = Global.a.b.c.Resources.StrMsgCreateSuchbegriff
    Friend ReadOnly Property StrMsgImportException As String = Global.a.b.c.Resources.StrMsgImportException
    Friend ReadOnly Property strMsgVornameNachnameMuss As String = Global.a.b.c.Resources.strMsgVornameNachnameMuss
End Module

' fmAdressBearb.Designer.vb legt seinen ComponentResourceManager unter diesem Namen an
Namespace Global.System.Resources
    ''' <summary>
    ''' Adds no behaviour: the constructor only passes the type on, and all lookups are the base
    ''' ComponentResourceManager's.
    ''' </summary>
    Friend Class ComponentResourceManager
        Inherits Global.System.ComponentModel.ComponentResourceManager
        Friend Sub New(ByVal t As Type)
            MyBase.New(t)
        End Sub
    End Class
End Namespace
