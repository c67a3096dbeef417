Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class fr
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Butlers.fr", GetType(fr).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property String001() As String
            Get
                Return ResourceManager.GetString("String001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String002() As String
            Get
                Return ResourceManager.GetString("String002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String003() As String
            Get
                Return ResourceManager.GetString("String003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String004() As String
            Get
                Return ResourceManager.GetString("String004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String005() As String
            Get
                Return ResourceManager.GetString("String005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String006() As String
            Get
                Return ResourceManager.GetString("String006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String007() As String
            Get
                Return ResourceManager.GetString("String007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String021() As String
            Get
                Return ResourceManager.GetString("String021", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String022() As String
            Get
                Return ResourceManager.GetString("String022", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String023() As String
            Get
                Return ResourceManager.GetString("String023", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String024() As String
            Get
                Return ResourceManager.GetString("String024", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String025() As String
            Get
                Return ResourceManager.GetString("String025", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String026() As String
            Get
                Return ResourceManager.GetString("String026", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String027() As String
            Get
                Return ResourceManager.GetString("String027", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String028() As String
            Get
                Return ResourceManager.GetString("String028", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String029() As String
            Get
                Return ResourceManager.GetString("String029", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String041() As String
            Get
                Return ResourceManager.GetString("String041", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String042() As String
            Get
                Return ResourceManager.GetString("String042", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String043() As String
            Get
                Return ResourceManager.GetString("String043", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String044() As String
            Get
                Return ResourceManager.GetString("String044", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String045() As String
            Get
                Return ResourceManager.GetString("String045", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String051() As String
            Get
                Return ResourceManager.GetString("String051", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String101() As String
            Get
                Return ResourceManager.GetString("String101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String102() As String
            Get
                Return ResourceManager.GetString("String102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String103() As String
            Get
                Return ResourceManager.GetString("String103", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String104() As String
            Get
                Return ResourceManager.GetString("String104", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String105() As String
            Get
                Return ResourceManager.GetString("String105", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String106() As String
            Get
                Return ResourceManager.GetString("String106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String107() As String
            Get
                Return ResourceManager.GetString("String107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String108() As String
            Get
                Return ResourceManager.GetString("String108", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String109() As String
            Get
                Return ResourceManager.GetString("String109", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String110() As String
            Get
                Return ResourceManager.GetString("String110", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String111() As String
            Get
                Return ResourceManager.GetString("String111", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String201() As String
            Get
                Return ResourceManager.GetString("String201", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String202() As String
            Get
                Return ResourceManager.GetString("String202", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String203() As String
            Get
                Return ResourceManager.GetString("String203", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String204() As String
            Get
                Return ResourceManager.GetString("String204", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String205() As String
            Get
                Return ResourceManager.GetString("String205", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String206() As String
            Get
                Return ResourceManager.GetString("String206", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String207() As String
            Get
                Return ResourceManager.GetString("String207", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String208() As String
            Get
                Return ResourceManager.GetString("String208", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String209() As String
            Get
                Return ResourceManager.GetString("String209", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String210() As String
            Get
                Return ResourceManager.GetString("String210", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String211() As String
            Get
                Return ResourceManager.GetString("String211", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String212() As String
            Get
                Return ResourceManager.GetString("String212", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String213() As String
            Get
                Return ResourceManager.GetString("String213", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String214() As String
            Get
                Return ResourceManager.GetString("String214", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String215() As String
            Get
                Return ResourceManager.GetString("String215", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String216() As String
            Get
                Return ResourceManager.GetString("String216", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String217() As String
            Get
                Return ResourceManager.GetString("String217", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String218() As String
            Get
                Return ResourceManager.GetString("String218", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String219() As String
            Get
                Return ResourceManager.GetString("String219", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String220() As String
            Get
                Return ResourceManager.GetString("String220", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String221() As String
            Get
                Return ResourceManager.GetString("String221", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String301() As String
            Get
                Return ResourceManager.GetString("String301", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String302() As String
            Get
                Return ResourceManager.GetString("String302", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String303() As String
            Get
                Return ResourceManager.GetString("String303", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String304() As String
            Get
                Return ResourceManager.GetString("String304", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String305() As String
            Get
                Return ResourceManager.GetString("String305", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String306() As String
            Get
                Return ResourceManager.GetString("String306", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String307() As String
            Get
                Return ResourceManager.GetString("String307", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String308() As String
            Get
                Return ResourceManager.GetString("String308", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String309() As String
            Get
                Return ResourceManager.GetString("String309", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String310() As String
            Get
                Return ResourceManager.GetString("String310", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String401() As String
            Get
                Return ResourceManager.GetString("String401", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String402() As String
            Get
                Return ResourceManager.GetString("String402", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String403() As String
            Get
                Return ResourceManager.GetString("String403", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String404() As String
            Get
                Return ResourceManager.GetString("String404", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String405() As String
            Get
                Return ResourceManager.GetString("String405", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String406() As String
            Get
                Return ResourceManager.GetString("String406", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String407() As String
            Get
                Return ResourceManager.GetString("String407", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String408() As String
            Get
                Return ResourceManager.GetString("String408", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String409() As String
            Get
                Return ResourceManager.GetString("String409", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String410() As String
            Get
                Return ResourceManager.GetString("String410", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String501() As String
            Get
                Return ResourceManager.GetString("String501", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String502() As String
            Get
                Return ResourceManager.GetString("String502", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String503() As String
            Get
                Return ResourceManager.GetString("String503", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String504() As String
            Get
                Return ResourceManager.GetString("String504", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String601() As String
            Get
                Return ResourceManager.GetString("String601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String602() As String
            Get
                Return ResourceManager.GetString("String602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String603() As String
            Get
                Return ResourceManager.GetString("String603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String604() As String
            Get
                Return ResourceManager.GetString("String604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String605() As String
            Get
                Return ResourceManager.GetString("String605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String606() As String
            Get
                Return ResourceManager.GetString("String606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String607() As String
            Get
                Return ResourceManager.GetString("String607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String608() As String
            Get
                Return ResourceManager.GetString("String608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String609() As String
            Get
                Return ResourceManager.GetString("String609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String610() As String
            Get
                Return ResourceManager.GetString("String610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String611() As String
            Get
                Return ResourceManager.GetString("String611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String612() As String
            Get
                Return ResourceManager.GetString("String612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String613() As String
            Get
                Return ResourceManager.GetString("String613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String614() As String
            Get
                Return ResourceManager.GetString("String614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String615() As String
            Get
                Return ResourceManager.GetString("String615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String616() As String
            Get
                Return ResourceManager.GetString("String616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String617() As String
            Get
                Return ResourceManager.GetString("String617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String701() As String
            Get
                Return ResourceManager.GetString("String701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String702() As String
            Get
                Return ResourceManager.GetString("String702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String703() As String
            Get
                Return ResourceManager.GetString("String703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String704() As String
            Get
                Return ResourceManager.GetString("String704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String705() As String
            Get
                Return ResourceManager.GetString("String705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String706() As String
            Get
                Return ResourceManager.GetString("String706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String707() As String
            Get
                Return ResourceManager.GetString("String707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String708() As String
            Get
                Return ResourceManager.GetString("String708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String801() As String
            Get
                Return ResourceManager.GetString("String801", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String802() As String
            Get
                Return ResourceManager.GetString("String802", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String803() As String
            Get
                Return ResourceManager.GetString("String803", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String804() As String
            Get
                Return ResourceManager.GetString("String804", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String805() As String
            Get
                Return ResourceManager.GetString("String805", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String806() As String
            Get
                Return ResourceManager.GetString("String806", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class it
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Butlers.it", GetType(it).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property String001() As String
            Get
                Return ResourceManager.GetString("String001", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String002() As String
            Get
                Return ResourceManager.GetString("String002", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String003() As String
            Get
                Return ResourceManager.GetString("String003", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String004() As String
            Get
                Return ResourceManager.GetString("String004", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String005() As String
            Get
                Return ResourceManager.GetString("String005", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String006() As String
            Get
                Return ResourceManager.GetString("String006", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String007() As String
            Get
                Return ResourceManager.GetString("String007", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String021() As String
            Get
                Return ResourceManager.GetString("String021", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String022() As String
            Get
                Return ResourceManager.GetString("String022", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String023() As String
            Get
                Return ResourceManager.GetString("String023", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String024() As String
            Get
                Return ResourceManager.GetString("String024", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String025() As String
            Get
                Return ResourceManager.GetString("String025", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String026() As String
            Get
                Return ResourceManager.GetString("String026", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String027() As String
            Get
                Return ResourceManager.GetString("String027", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String028() As String
            Get
                Return ResourceManager.GetString("String028", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String029() As String
            Get
                Return ResourceManager.GetString("String029", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String041() As String
            Get
                Return ResourceManager.GetString("String041", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String042() As String
            Get
                Return ResourceManager.GetString("String042", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String043() As String
            Get
                Return ResourceManager.GetString("String043", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String044() As String
            Get
                Return ResourceManager.GetString("String044", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String045() As String
            Get
                Return ResourceManager.GetString("String045", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String051() As String
            Get
                Return ResourceManager.GetString("String051", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String101() As String
            Get
                Return ResourceManager.GetString("String101", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String102() As String
            Get
                Return ResourceManager.GetString("String102", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String103() As String
            Get
                Return ResourceManager.GetString("String103", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String104() As String
            Get
                Return ResourceManager.GetString("String104", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String105() As String
            Get
                Return ResourceManager.GetString("String105", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String106() As String
            Get
                Return ResourceManager.GetString("String106", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String107() As String
            Get
                Return ResourceManager.GetString("String107", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String108() As String
            Get
                Return ResourceManager.GetString("String108", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String109() As String
            Get
                Return ResourceManager.GetString("String109", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String110() As String
            Get
                Return ResourceManager.GetString("String110", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String111() As String
            Get
                Return ResourceManager.GetString("String111", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String201() As String
            Get
                Return ResourceManager.GetString("String201", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String202() As String
            Get
                Return ResourceManager.GetString("String202", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String203() As String
            Get
                Return ResourceManager.GetString("String203", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String204() As String
            Get
                Return ResourceManager.GetString("String204", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String205() As String
            Get
                Return ResourceManager.GetString("String205", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String206() As String
            Get
                Return ResourceManager.GetString("String206", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String207() As String
            Get
                Return ResourceManager.GetString("String207", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String208() As String
            Get
                Return ResourceManager.GetString("String208", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String209() As String
            Get
                Return ResourceManager.GetString("String209", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String210() As String
            Get
                Return ResourceManager.GetString("String210", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String211() As String
            Get
                Return ResourceManager.GetString("String211", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String212() As String
            Get
                Return ResourceManager.GetString("String212", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String213() As String
            Get
                Return ResourceManager.GetString("String213", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String214() As String
            Get
                Return ResourceManager.GetString("String214", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String215() As String
            Get
                Return ResourceManager.GetString("String215", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String216() As String
            Get
                Return ResourceManager.GetString("String216", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String217() As String
            Get
                Return ResourceManager.GetString("String217", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String218() As String
            Get
                Return ResourceManager.GetString("String218", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String219() As String
            Get
                Return ResourceManager.GetString("String219", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String220() As String
            Get
                Return ResourceManager.GetString("String220", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String221() As String
            Get
                Return ResourceManager.GetString("String221", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String301() As String
            Get
                Return ResourceManager.GetString("String301", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String302() As String
            Get
                Return ResourceManager.GetString("String302", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String303() As String
            Get
                Return ResourceManager.GetString("String303", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String304() As String
            Get
                Return ResourceManager.GetString("String304", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String305() As String
            Get
                Return ResourceManager.GetString("String305", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String306() As String
            Get
                Return ResourceManager.GetString("String306", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String307() As String
            Get
                Return ResourceManager.GetString("String307", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String308() As String
            Get
                Return ResourceManager.GetString("String308", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String309() As String
            Get
                Return ResourceManager.GetString("String309", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String310() As String
            Get
                Return ResourceManager.GetString("String310", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String401() As String
            Get
                Return ResourceManager.GetString("String401", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String402() As String
            Get
                Return ResourceManager.GetString("String402", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String403() As String
            Get
                Return ResourceManager.GetString("String403", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String404() As String
            Get
                Return ResourceManager.GetString("String404", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String405() As String
            Get
                Return ResourceManager.GetString("String405", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String406() As String
            Get
                Return ResourceManager.GetString("String406", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String407() As String
            Get
                Return ResourceManager.GetString("String407", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String408() As String
            Get
                Return ResourceManager.GetString("String408", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String409() As String
            Get
                Return ResourceManager.GetString("String409", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String410() As String
            Get
                Return ResourceManager.GetString("String410", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String501() As String
            Get
                Return ResourceManager.GetString("String501", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String502() As String
            Get
                Return ResourceManager.GetString("String502", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String503() As String
            Get
                Return ResourceManager.GetString("String503", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String504() As String
            Get
                Return ResourceManager.GetString("String504", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String601() As String
            Get
                Return ResourceManager.GetString("String601", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String602() As String
            Get
                Return ResourceManager.GetString("String602", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String603() As String
            Get
                Return ResourceManager.GetString("String603", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String604() As String
            Get
                Return ResourceManager.GetString("String604", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String605() As String
            Get
                Return ResourceManager.GetString("String605", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String606() As String
            Get
                Return ResourceManager.GetString("String606", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String607() As String
            Get
                Return ResourceManager.GetString("String607", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String608() As String
            Get
                Return ResourceManager.GetString("String608", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String609() As String
            Get
                Return ResourceManager.GetString("String609", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String610() As String
            Get
                Return ResourceManager.GetString("String610", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String611() As String
            Get
                Return ResourceManager.GetString("String611", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String612() As String
            Get
                Return ResourceManager.GetString("String612", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String613() As String
            Get
                Return ResourceManager.GetString("String613", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String614() As String
            Get
                Return ResourceManager.GetString("String614", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String615() As String
            Get
                Return ResourceManager.GetString("String615", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String616() As String
            Get
                Return ResourceManager.GetString("String616", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String617() As String
            Get
                Return ResourceManager.GetString("String617", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String618() As String
            Get
                Return ResourceManager.GetString("String618", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String701() As String
            Get
                Return ResourceManager.GetString("String701", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String702() As String
            Get
                Return ResourceManager.GetString("String702", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String703() As String
            Get
                Return ResourceManager.GetString("String703", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String704() As String
            Get
                Return ResourceManager.GetString("String704", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String705() As String
            Get
                Return ResourceManager.GetString("String705", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String706() As String
            Get
                Return ResourceManager.GetString("String706", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String707() As String
            Get
                Return ResourceManager.GetString("String707", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String708() As String
            Get
                Return ResourceManager.GetString("String708", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String801() As String
            Get
                Return ResourceManager.GetString("String801", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String802() As String
            Get
                Return ResourceManager.GetString("String802", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String803() As String
            Get
                Return ResourceManager.GetString("String803", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String804() As String
            Get
                Return ResourceManager.GetString("String804", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String805() As String
            Get
                Return ResourceManager.GetString("String805", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property String806() As String
            Get
                Return ResourceManager.GetString("String806", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
