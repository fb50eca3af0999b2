Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Handling_Editor.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property ADMIRAL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ADMIRAL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property airtug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("airtug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Ambulance() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Ambulance", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Banshee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Banshee", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property benson() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("benson", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Biff() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Biff", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Blista() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Blista", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Bobcat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Bobcat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Boxville() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Boxville", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property buccanger() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("buccanger", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property burrito() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("burrito", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cabby() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cabby", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cavalcade() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cavalcade", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chavos() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chavos", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property comet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("comet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property congnoscenti() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("congnoscenti", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property coquette() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("coquette", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property df8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("df8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dilettante() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dilettante", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dinghy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dinghy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property dukes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("dukes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property e109() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("e109", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property emperor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emperor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property emperor2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("emperor2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property esperanto() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("esperanto", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property faction() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faction", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property faggio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("faggio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fbi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fbi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property feltzer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("feltzer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property feroci() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("feroci", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property firetruk() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("firetruk", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flatbed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("flatbed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property forklift() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("forklift", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fortune() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fortune", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property futo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("futo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property fxt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("fxt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property habanero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("habanero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hakumai() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hakumai", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hellfury() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hellfury", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property huntley() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("huntley", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property infernus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("infernus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ingot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ingot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property intruder() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("intruder", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jankee() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jankee", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jetmax() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jetmax", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property landstalker() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("landstalker", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property lokus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("lokus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property manana() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("manana", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property marbella() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("marbella", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property marquis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("marquis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property merit() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("merit", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property minivan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("minivan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property moonbeam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("moonbeam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mrtasty() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mrtasty", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mule() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mule", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nicht() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nicht", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property noose() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("noose", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nrg900() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nrg900", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property nstockade() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nstockade", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property oracle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("oracle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property packer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("packer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property patriot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("patriot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pcj() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pcj", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property perennial() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("perennial", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property peyote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("peyote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property phantom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("phantom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pinnacle() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pinnacle", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pmp600() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pmp600", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property police() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("police", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property police2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("police2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property polpatriot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("polpatriot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pony() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pony", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property predator() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("predator", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property premir() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("premir", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property pres() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("pres", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property primo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("primo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rancher() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rancher", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rebla() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rebla", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property reefer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("reefer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ripley() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ripley", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rom() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rom", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property romero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("romero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ruiner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ruiner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sabre() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sabre", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sabre2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sabre2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sabregt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sabregt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sanchez() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sanchez", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property schafter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schafter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sentinel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sentinel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property solair() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("solair", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property spash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("spash", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property speedo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("speedo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property squalo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("squalo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stalion() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stalion", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property steed() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("steed", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stockade() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stockade", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stratum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stratum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property stretch() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("stretch", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property subway() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("subway", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sultan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sultan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property sultanrs() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("sultanrs", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property supergt() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("supergt", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property taxi() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taxi", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property taxi2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("taxi2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trash() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trash", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tropic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tropic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property tuga() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tuga", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property turismo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("turismo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uranus() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("uranus", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property viegro2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("viegro2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vigero() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vigero", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vincent() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("vincent", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property virgo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("virgo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property voodoo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("voodoo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property washington() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("washington", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property willard() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("willard", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zombie() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zombie", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
