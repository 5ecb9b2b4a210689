Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Eine stark typisierte Ressourcenklasse zum Suchen von lokalisierten Zeichenfolgen usw.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Gibt die zwischengespeicherte ResourceManager-Instanz zurück, die von dieser Klasse verwendet wird.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Druecken.Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Überschreibt die CurrentUICulture-Eigenschaft des aktuellen Threads für alle
        '''  Ressourcenzuordnungen, die diese stark typisierte Ressourcenklasse verwenden.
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
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("016", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property _3D_Drucker_ORDbot_quantum() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("3D-Drucker-ORDbot_quantum", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley1rot() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley1rot", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property absmiley4grün() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("absmiley4grün", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Abstechfutter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Abstechfutter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property alu_temperatur2_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("alu-temperatur2-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property AR01UG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("AR01UG", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property audiometer_1978_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("audiometer-1978-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Automat_mit_Nachzug_Einsatz_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Automat mit Nachzug+Einsatz-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Automat_mitNachzug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Automat mitNachzug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property bartko03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("bartko03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BLACKOPEN1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BLACKOPEN1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BMU2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMU2-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BMU2_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMU2-21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BMU2_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMU2-4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BMU3_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BMU3-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property BookOpen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BookOpen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property CLOSED13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("CLOSED13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Deckel_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Deckel-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Deckel_21() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Deckel-21", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drehbankspitze() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drehbankspitze", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückautomat_35() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückautomat-35", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drücken_mit_Schwenkschablone_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drücken mit Schwenkschablone-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drücken_mit_Schwenkschablone_2_001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drücken mit Schwenkschablone-2_001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückerkraft2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückerkraft2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückerrolle_aus_Edelstahl_001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückerrolle-aus-Edelstahl-001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückerrolle_Ø180_x_R13_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückerrolle Ø180 x R13-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückerrollen_36() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückerrollen-36", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückfläche_39() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückfläche-39", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückkraft_Leistung_und_Blechdicke() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückkraft-Leistung und Blechdicke", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückkraftund_Blechdicke_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückkraftund Blechdicke-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückkurven_22() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückkurven-22", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückrolle_mit_Hartmetall_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückrolle-mit-Hartmetall-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückrolle1_0001_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückrolle1-0001-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drückvorgang_Schema_43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drückvorgang-Schema-43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property drueckablauf_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("drueckablauf-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Drueckwalzenberuehrungsfläche() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Drueckwalzenberuehrungsfläche", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property EAR() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("EAR", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Faltenbildung_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Faltenbildung-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Faltenbildung_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Faltenbildung-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Firma_15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Firma-15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0142() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0142", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0145() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0145", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0149() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0149", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0195() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0195", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0199() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0199", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0204() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0204", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0205() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0205", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0206() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0206", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0209() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0209", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0213() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0213", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0259() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0259", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0267() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0267", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto02671() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto02671", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0292() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0292", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0294() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0294", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0297() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0297", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto02971() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto02971", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0298() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0298", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0299() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0299", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0878() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0878", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0881() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0881", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0882() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0882", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0883() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0883", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Foto0885() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Foto0885", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property frage_red() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("frage_red", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_bsp_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-bsp-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_bsp_klein1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-bsp-klein1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Gegenhalter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter+Gegenhalter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_mit_Flanschanschluss() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-mit-Flanschanschluss", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Nachzug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter_Nachzug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Nachzug_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter_Nachzug-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Vorzug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-Vorzug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Vorzug_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-Vorzug-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futter_Vorzug_stahl() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futter-Vorzug-stahl", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futteraufnahme() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futteraufnahme", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futterlager() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futterlager", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Futterverschraubung1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Futterverschraubung1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property GERMANY() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("GERMANY", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Halbring_endbearbeitet() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Halbring-endbearbeitet", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Halbschale_links_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Halbschale_links-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Halbschale_links_klein1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Halbschale_links-klein1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property halbschale_Nachzug_rechts_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("halbschale-Nachzug-rechts-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property halbschale_vorzug_links_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("halbschale-vorzug-links-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Halbschalen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Halbschalen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Handdrücken_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Handdrücken-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Handdrücken_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Handdrücken-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Handdrücken_vorgang1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Handdrücken-vorgang1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property hb350_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("hb350-1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property icon() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("icon", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property jaehn_sigmund1_mitKopfhörer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("jaehn-sigmund1-mitKopfhörer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kegel_klein2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kegel_klein2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kegelstumpf_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kegelstumpf_klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kopfhörer_Sigmund_Jähn2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kopfhörer-Sigmund-Jähn2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kraftverlauf_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kraftverlauf-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kreisring_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kreisring_klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kugelabschnitt_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kugelabschnitt_klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kurvenbahn_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kurvenbahn-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kurvenbahnkräfte_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kurvenbahnkräfte-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Kurvenbahnwirkung_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Kurvenbahnwirkung-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property laden_start() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("laden_start", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property links_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("links_green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property logo0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("logo0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Material_Rollenkontur_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Material+Rollenkontur-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md2_0018() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md2-0018", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md2_0030() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md2-0030", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property md33000011() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("md33000011", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mdf() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mdf", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mdm_24() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mdm-24", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property metalldrückerei_hommel_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("metalldrückerei-hommel-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Metalldruecken_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Metalldruecken-3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Metalldruecken_von_hand_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Metalldruecken-von-hand-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Nachzug_mit_Tei_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Nachzug-mit-Tei-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property officeclock() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("officeclock", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PHON17SL() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PHON17SL", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property POINT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POINT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property POWERMAC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("POWERMAC", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Projizierdrücken_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Projizierdrücken-3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Projizierdrücken_Blechdicken_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Projizierdrücken-Blechdicken-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rauhigkeit_Rollenform_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rauhigkeit+Rollenform-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rechs_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rechs_green", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Reduzirstück43() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Reduzirstück43", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rolle_Ø180_x_R13_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rolle Ø180 x R13_klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rondendurchmesser_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rondendurchmesser_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rondengrenzwert_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rondengrenzwert-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rückfederung_3_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rückfederung_3-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rückfederung_Beth3_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rückfederung-Beth3-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rückfederung_Beth6_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rückfederung-Beth6-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Rückfederung_Beth8_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Rückfederung-Beth8-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Runge_M_CNC_Drücken_1980_S_4_Detail2_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Runge,M-CNC-Drücken-1980_S,4-Detail2-2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Runge_M_CNC_Drücken_1980_S_4_Detail2_3_001() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Runge,M-CNC-Drücken-1980_S,4-Detail2-3_001", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Salut6_audio_messungen2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Salut6-audio-messungen2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property SANDGLASS_WHITE() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("SANDGLASS_WHITE", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Scherkraft2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Scherkraft2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Schichtholz() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Schichtholz", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property schichtverbund_mm41_2014__klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("schichtverbund-mm41(2014)-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Spindelflansch_DIN55027_Blatt20002() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Spindelflansch-DIN55027-Blatt20002", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Stahl_glühen_Vögelin_Farben_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Stahl-glühen-Vögelin_Farben-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Support_mit_zwei_Drückerrollen_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Support-mit-zwei-Drückerrollen-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property temperatur42_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("temperatur42-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toleranzen1_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toleranzen1-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Toleranzen3_kleiner() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Toleranzen3-kleiner", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Umformkraft_11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Umformkraft-11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property verklebung() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("verklebung", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_mit_Gegenhalter() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-mit-Gegenhalter", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_mit_Gegenhalter_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-mit-Gegenhalter-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_mit_Teil() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-mit-Teil", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_Ronde() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-Ronde", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Vorzug_Ronde1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Vorzug-Ronde1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property walzenbahnform_59() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("walzenbahnform-59", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Walzenlauf_50() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Walzenlauf-50", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Warmdrücken13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Warmdrücken13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Warmdrücken14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Warmdrücken14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Sucht eine lokalisierte Ressource vom Typ System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property Zylinder_klein() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Zylinder-klein", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
