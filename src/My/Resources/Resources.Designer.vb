Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Une classe de ressource fortement typée destinée, entre autres, à la consultation des chaînes localisées.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Retourne l'instance ResourceManager mise en cache utilisée par cette classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("GalvoZo.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Remplace la propriété CurrentUICulture du thread actuel pour toutes
        '''  les recherches de ressources à l'aide de cette classe de ressource fortement typée.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _1activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_1activation32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _2activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_2activation32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_3activation32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _4activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_4activation32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _5activation32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("_5activation32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aboutmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aboutmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aboutmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aboutmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property accountswhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("accountswhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property activ1uimetrowhite16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activ1uimetrowhite16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property activ2uimetrowhite16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activ2uimetrowhite16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property activ3uimetrowhite16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activ3uimetrowhite16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property activationmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activationmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property activationmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("activationmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property addlogometroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("addlogometroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property addmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("addmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property addmetrowhite20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("addmetrowhite20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property addmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("addmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property administrationmetroblack20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("administrationmetroblack20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property administrationmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("administrationmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property administrationmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("administrationmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property animatedcat_updates() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("animatedcat_updates", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property backupmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("backupmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property balancewhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("balancewhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property canceldecmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("canceldecmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property changepassmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("changepassmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property changepassmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("changepassmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property companymetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("companymetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property companymetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("companymetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property copymetroblack20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("copymetroblack20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cupbronze128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cupbronze128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cupdiamond128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cupdiamond128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cupgold128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cupgold128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property cupsilver128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cupsilver128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property datametrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("datametrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property defaultmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("defaultmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property deletemetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deletemetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property deletemetrowhite20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("deletemetrowhite20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property diamond128() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("diamond128", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property dislike100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dislike100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ducumentsmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ducumentsmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property ducumentsmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ducumentsmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property editmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("editmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entermetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entermetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property entermetrowhite64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("entermetrowhite64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excelmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excelmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property excelmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("excelmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exercicemetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exercicemetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exercicemetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exercicemetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exitmetroblack20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitmetroblack20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exitmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exitmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property exitmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("exitmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Byte[].
        '''</summary>
        Friend ReadOnly Property F6005() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("F6005", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property firstmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("firstmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property helpmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("helpmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property helpmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("helpmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgloginliasse1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgloginliasse1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property imgloginliasse2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("imgloginliasse2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property importmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("importmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property importmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("importmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property lastmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lastmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liasseuiwhite100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liasseuiwhite100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liasseuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liasseuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property liasseuiwhite72() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("liasseuiwhite72", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property like100() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("like100", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loadfilemetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loadfilemetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loginimg256() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loginimg256", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property loginwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("loginwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_Priteno() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Priteno", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Logo_Priteno_new() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Logo_Priteno_new", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property maximizewindowuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("maximizewindowuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property menuuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("menuuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property minimizedimwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minimizedimwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property miseajour32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("miseajour32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property nextmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nextmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property openmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("openmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GalvoZo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GalvoZo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property optionswhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("optionswhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property otptimaliasselogo74() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("otptimaliasselogo74", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pdfmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pdfmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property picbeta2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("picbeta2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property pkuiblack16() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pkuiblack16", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property previewmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("previewmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printmetroblack20() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printmetroblack20", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property printmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("printmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property readbalance32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("readbalance32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property refreshmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("refreshmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property restorewindowuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("restorewindowuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property resultmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("resultmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property savemetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savemetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property savemetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("savemetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectcmpexdocwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectcmpexdocwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property selectpathmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("selectpathmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property settingsmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("settingsmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property star32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("star32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property staroff32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("staroff32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property switchcompanymetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("switchcompanymetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property switchcompanymetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("switchcompanymetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Byte[].
        '''</summary>
        Friend ReadOnly Property Tax() As Byte()
            Get
                Dim obj As Object = ResourceManager.GetObject("Tax", resourceCulture)
                Return CType(obj,Byte())
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property thememetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("thememetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topicmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("topicmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property topicmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("topicmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property updateslogo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("updateslogo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property updatesmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("updatesmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property updatesmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("updatesmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property usersmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usersmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property usersmetrowhite48() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("usersmetrowhite48", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property websiteuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("websiteuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xmlmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xmlmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property xmlmetrowhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("xmlmetrowhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property year_1metroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("year_1metroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property yearmetroblack32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("yearmetroblack32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property youtubeuidimgray32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtubeuidimgray32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Recherche une ressource localisée de type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property youtubeuiwhite32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("youtubeuiwhite32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
