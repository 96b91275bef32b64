Partial Public Class izracunVodilice_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is one part of a Partial class, so every name declared here must be unique across all
    ''' files of izracunVodilice_Form. Friend lets any code in the same assembly reach these
    ''' controls, not only this form.
    ''' </summary>
    Friend WithEvents label143 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets methods bind to these fields with Handles clauses. Assigning a different
    ''' control to a field moves those handlers to it, and dropping WithEvents breaks every such
    ''' clause.
    ''' </summary>
    Friend WithEvents deltayCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents deltaxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaFCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label144 As System.Windows.Forms.Label
    Friend WithEvents sigmavCwrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents fvCwrSc2UnitLabel As System.Windows.Forms.Label
    Friend WithEvents sigmaCwrSc2TextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Load case 2 has sigmavCwrSc2TextBox, with its own label and unit label, where case 1 has
    ''' sigmakCwrSc1TextBox. Code that fills both cases therefore cannot pair the fields by swapping
    ''' the Sc1/Sc2 suffix alone.
    ''' </summary>
    Friend WithEvents sigmavCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fvCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label147 As System.Windows.Forms.Label
    Friend WithEvents label148 As System.Windows.Forms.Label
    Friend WithEvents label149 As System.Windows.Forms.Label
    Friend WithEvents sigmavCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents fvCwrSc2Label As System.Windows.Forms.Label
    Friend WithEvents label152 As System.Windows.Forms.Label
    Friend WithEvents label121 As System.Windows.Forms.Label
    Friend WithEvents label122 As System.Windows.Forms.Label
    Friend WithEvents label123 As System.Windows.Forms.Label
    Friend WithEvents sigmaxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fyCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label124 As System.Windows.Forms.Label
    Friend WithEvents label125 As System.Windows.Forms.Label
    Friend WithEvents label126 As System.Windows.Forms.Label
    Friend WithEvents label127 As System.Windows.Forms.Label
    Friend WithEvents label128 As System.Windows.Forms.Label
    Friend WithEvents label129 As System.Windows.Forms.Label
    Friend WithEvents sigmayCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents myCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fxCwrSc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label130 As System.Windows.Forms.Label
    Friend WithEvents label131 As System.Windows.Forms.Label
    Friend WithEvents label132 As System.Windows.Forms.Label
    Friend WithEvents label163 As System.Windows.Forms.Label
    Friend WithEvents label184 As System.Windows.Forms.Label
    Friend WithEvents label185 As System.Windows.Forms.Label
    ''' <summary>
    ''' The load case 1 fields start here. Apart from the sigmak/sigmav difference, they mirror the
    ''' Sc2 set above.
    ''' </summary>
    Friend WithEvents deltayCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents deltaxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmaFCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label186 As System.Windows.Forms.Label
    Friend WithEvents label187 As System.Windows.Forms.Label
    Friend WithEvents label188 As System.Windows.Forms.Label
    Friend WithEvents sigmaCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents sigmakCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fvCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label189 As System.Windows.Forms.Label
    Friend WithEvents label190 As System.Windows.Forms.Label
    Friend WithEvents label191 As System.Windows.Forms.Label
    Friend WithEvents label192 As System.Windows.Forms.Label
    Friend WithEvents label193 As System.Windows.Forms.Label
    Friend WithEvents label194 As System.Windows.Forms.Label
    Friend WithEvents label197 As System.Windows.Forms.Label
    Friend WithEvents label198 As System.Windows.Forms.Label
    Friend WithEvents label199 As System.Windows.Forms.Label
    Friend WithEvents sigmaxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents mxCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents fyCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents label200 As System.Windows.Forms.Label
    Friend WithEvents label201 As System.Windows.Forms.Label
    Friend WithEvents label202 As System.Windows.Forms.Label
    Friend WithEvents label203 As System.Windows.Forms.Label
    Friend WithEvents label204 As System.Windows.Forms.Label
    Friend WithEvents label205 As System.Windows.Forms.Label
    Friend WithEvents sigmayCwrSc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents myCwrSc1TextBox As System.Windows.Forms.TextBox

End Class
