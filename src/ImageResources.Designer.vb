Option Strict On
Option Explicit On

'''<summary>
'''  Clase de recurso, con establecimiento inflexible de tipos, para buscar cadenas traducidas, etc.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
 Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
Friend Module ImageResources
    
    Private resourceMan As Global.System.Resources.ResourceManager
    
    Private resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
    '''</summary>
    Friend Function GetResourceManager() As Global.System.Resources.ResourceManager
        If Object.ReferenceEquals(resourceMan, Nothing) Then
            Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager(StringLookup.aeo(-457053799), GetType(ImageResources).Assembly)
            resourceMan = temp
        End If
        Return resourceMan
    End Function
    
    '''<summary>
    '''  Devuelve la referencia cultural usada en las búsquedas de recursos de esta clase.
    '''</summary>
    Friend Function GetResourceCulture() As Global.System.Globalization.CultureInfo
        Return resourceCulture
    End Function
    
    '''<summary>
    '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
    '''  búsquedas de recursos mediante esta clase de recurso, con establecimiento inflexible de tipos.
    '''</summary>
    Friend Sub SetResourceCulture(ByVal value As Global.System.Globalization.CultureInfo)
        resourceCulture = value
    End Sub
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource01() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053822), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource02() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053703), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource03() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053748), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource04() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053758), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource05() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053585), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource06() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053505), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource07() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053514), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource08() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053523), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource09() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053532), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Icon.
    '''</summary>
    Friend Function IconResource01() As System.Drawing.Icon
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053541), resourceCulture)
        Return CType(obj, System.Drawing.Icon)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Icon.
    '''</summary>
    Friend Function IconResource02() As System.Drawing.Icon
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053554), resourceCulture)
        Return CType(obj, System.Drawing.Icon)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource10() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053444), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource11() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053462), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource12() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053482), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource01() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053500), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource02() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053402), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource03() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053421), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource04() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053438), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource05() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053335), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource06() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053356), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource07() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457053376), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource13() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053278), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource14() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053299), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource15() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053194), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource16() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053215), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource17() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457053234), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource18() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055178), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource19() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055197), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource20() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055221), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource21() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055112), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource22() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055136), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource23() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055155), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource24() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055051), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource25() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055069), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource26() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055092), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource27() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054982), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource28() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055005), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource29() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055023), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource30() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054918), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource31() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054936), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource32() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054959), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource33() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054851), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource34() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054871), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource35() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054889), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource36() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054793), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource37() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054825), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource38() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054729), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource39() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054761), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource40() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054665), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource41() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054697), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource42() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054601), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource43() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054614), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource44() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054634), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource45() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054648), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource46() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054540), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource47() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054554), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource48() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054574), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource49() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054588), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource50() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054472), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource51() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054488), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource52() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054511), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource08() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457054528), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource09() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457054422), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource53() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054444), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource54() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054461), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource55() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054352), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource56() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054376), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource57() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054395), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource58() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054286), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource59() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054310), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource60() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054217), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource61() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054247), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource62() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457054266), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource63() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056210), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource64() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056245), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource65() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056147), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource66() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056166), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource67() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056185), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource68() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056076), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource69() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056106), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource70() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056125), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource71() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056027), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource72() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457056048), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource73() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055962), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource74() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055979), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource75() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055998), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource76() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055891), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource77() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055910), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource78() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055927), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource79() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055818), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource80() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055835), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource81() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055857), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource82() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055764), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource83() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055797), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource84() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055693), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource85() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055726), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource86() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055631), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource87() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055647), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource88() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055561), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource89() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055599), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource90() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055504), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource91() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055542), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource92() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055444), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource93() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055460), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource94() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055488), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource95() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055393), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource96() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055409), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource97() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055298), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource98() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055316), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource99() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055344), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource100() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457055254), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource101() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457049035), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource102() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457049065), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource103() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457049083), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource104() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048973), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource105() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048987), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource106() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457049013), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource107() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048936), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource10() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457048858), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource108() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048872), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource11() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457048883), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource109() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048894), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource110() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048782), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource111() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048808), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource12() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457048708), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource112() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048738), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource113() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048645), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource114() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048680), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource115() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048587), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca una cadena traducida.
    '''</summary>
    Friend Function StringResource13() As String
        Return GetResourceManager().GetString(StringLookup.aeo(-457048621), resourceCulture)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource116() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048525), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource117() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048559), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource118() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048465), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
    
    '''<summary>
    '''  Busca un recurso adaptado de tipo System.Drawing.Bitmap.
    '''</summary>
    Friend Function BitmapResource119() As System.Drawing.Bitmap
        Dim obj As Object = GetResourceManager().GetObject(StringLookup.aeo(-457048499), resourceCulture)
        Return CType(obj, System.Drawing.Bitmap)
    End Function
End Module
