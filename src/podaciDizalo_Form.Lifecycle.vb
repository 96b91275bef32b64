Partial Public Class podaciDizalo_Form
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private _currentCalculation As New PrintableRichTextBox
    Private _previousCalculation As New PrintableRichTextBox
    Private _cachedState As Object = 0

    ''' <summary>
    ''' Field initializers run before the constructor body, so these texts are built before the UI
    ''' culture is switched below.
    ''' </summary>
    Public uVoznomOknuNaVodilicama_msg As New locItem(StringLookup.aeo(-457050792), StringLookup.aeo(-457050700))
    Public uStrojarniciIznadVoznogOkna_msg As New locItem(StringLookup.aeo(-457050637), StringLookup.aeo(-457050675))
    Public uStrojarniciIspodVoznogOkna_msg As New locItem(StringLookup.aeo(-457050585), StringLookup.aeo(-457050623))
    Public uStrojarniciPoredVoznogOkna_msg As New locItem(StringLookup.aeo(-457050533), StringLookup.aeo(-457050443))
    Public uVoznomOknuNaNosacu_msg As New locItem(StringLookup.aeo(-457050482), StringLookup.aeo(-457050411))
    Public naDnuVoznogOkna_msg As New locItem(StringLookup.aeo(-457050342), StringLookup.aeo(-457050367))
    Public uVoznomOknu_msg As New locItem(StringLookup.aeo(-457050268), StringLookup.aeo(-457050288))
    Public direktni_msg As New locItem(StringLookup.aeo(-457050179), StringLookup.aeo(-457050194))
    Public indirektni_msg As New locItem(StringLookup.aeo(-457050214), StringLookup.aeo(-457050231))
    Public reduktorski_msg As New locItem(StringLookup.aeo(-457050125), StringLookup.aeo(-457050143))
    Public bezreduktorski_msg As New locItem(StringLookup.aeo(-457050156), StringLookup.aeo(-457052097))
    Public sTrenutnimDjelovanjem_msg As New locItem(StringLookup.aeo(-457052112), StringLookup.aeo(-457052142))
    Public sPostupnimDjelovanjem_msg As New locItem(StringLookup.aeo(-457052046), StringLookup.aeo(-457052076))
    Public sTrenutnimDjelovanjemIValjkom_msg As New locItem(StringLookup.aeo(-457051978), StringLookup.aeo(-457052018))
    Public sTrenutnimDjelovanjemIPrigusenjem_msg As New locItem(StringLookup.aeo(-457051934), StringLookup.aeo(-457051887))
    Public hidraulicnoDizalo_msg As New locItem(StringLookup.aeo(-457051812), StringLookup.aeo(-457051727))
    Public protulomniVentil_msg As New locItem(StringLookup.aeo(-457051748), StringLookup.aeo(-457051772))
    Public teretnoDizalo_msg As New locItem(StringLookup.aeo(-457051664), StringLookup.aeo(-457051685))
    Public osobnoTeretnoDizalo_msg As New locItem(StringLookup.aeo(-457051702), StringLookup.aeo(-457051602))

    Public ListView1 As New System.Windows.Forms.ListView

    Private _forcePageBreak As Boolean = False

    Public Sub New()
        ' Both this setting and the UI culture take the same value, so they stay in step.
        SettingsStore.cc = ImageResources.StringResource01()
        ' This changes the culture of the whole UI thread, including windows opened later. It must
        ' come before InitializeComponent to affect resources loaded there. An unknown culture
        ' name throws here.
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(ImageResources.StringResource01())
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        initLanguage()
        postaviPopiseKataloga()
        init_zabiljeske()
        postaviNaslovProjekta()
    End Sub

    ''' <summary>
    ''' The fields are read once the window is the program's main form, before the Load handlers
    ''' apply the demo limits: the other windows that mirror the values reach this form then. From
    ''' then on the model is live, and every input queues its dependent results.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        procitajPolja()
        ModelData._isMetric = True
        MyBase.OnLoad(e)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' _components stays Nothing when the window holds no designer components.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
