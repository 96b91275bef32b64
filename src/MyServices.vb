''' <summary>
''' The program's services: its windows, the message pump and the rail selection. The members
''' are Shared, so callers write MyServices.Forms.X or MyServices.Forms().X without an instance.
''' </summary>
Public NotInheritable Class MyServices

    Private Shared ReadOnly _forms As New FormSet()

    ''' <summary>
    ''' The program's windows.
    ''' </summary>
    Public Shared Function Forms() As FormSet
        Return _forms
    End Function

    ''' <summary>
    ''' The same windows as Forms.
    ''' </summary>
    Public Shared Function GetForms() As FormSet
        Return _forms
    End Function

    ''' <summary>
    ''' Each window is the VB default instance (My.Forms), so every caller reaches the same one.
    ''' </summary>
    Public NotInheritable Class FormSet

        Public Function GetMainForm() As podaciDizalo_Form
            Return My.Forms.podaciDizalo_Form
        End Function

        ''' <summary>
        ''' The guide-rail window.
        ''' </summary>
        Public Function DataForm() As izracunVodilice_Form
            Return My.Forms.izracunVodilice_Form
        End Function

        Public ReadOnly Property ElevatorViewForm As ElevatorViewForm
            Get
                Return My.Forms.ElevatorViewForm
            End Get
        End Property

        Public ReadOnly Property PlanForm As PlanForm
            Get
                Return My.Forms.PlanForm
            End Get
        End Property

        Public ReadOnly Property CarMountingForm As CarMountingForm
            Get
                Return My.Forms.CarMountingForm
            End Get
        End Property

        Public ReadOnly Property CylinderHeadForm As CylinderHeadForm
            Get
                Return My.Forms.CylinderHeadForm
            End Get
        End Property

        Public ReadOnly Property MachineFrameForm As MachineFrameForm
            Get
                Return My.Forms.MachineFrameForm
            End Get
        End Property

        Public ReadOnly Property AuxiliaryForm As AuxiliaryForm
            Get
                Return My.Forms.AuxiliaryForm
            End Get
        End Property

    End Class

    Public NotInheritable Class Application

        ''' <summary>
        ''' Lets the window repaint and handle pending input before a long step goes on.
        ''' </summary>
        Public Shared Sub ProcessEvents()
            System.Windows.Forms.Application.DoEvents()
        End Sub

    End Class

    Public NotInheritable Class Screens

        Public Shared ReadOnly Property ResultsForm As ResultsForm
            Get
                Return My.Forms.ResultsForm
            End Get
        End Property

    End Class

    ''' <summary>
    ''' The rail kind (SelectorTwo / SelectorThree on the main window) picks the rail catalogue.
    ''' Setting it loads the selected rail type's dimensions from that catalogue, as
    ''' updateDimensions_cr / _cwr do when the rail type changes.
    ''' </summary>
    Public NotInheritable Class RailSelection

        Public Shared Sub SetCarRailType(ByVal i As Integer)
            Dim mainForm As podaciDizalo_Form = My.Forms.podaciDizalo_Form
            mainForm.updateDimensions_cr(i, mainForm.SelectorOne.SelectedIndex)
        End Sub

        Public Shared Sub SetCounterweightRailType(ByVal i As Integer)
            Dim mainForm As podaciDizalo_Form = My.Forms.podaciDizalo_Form
            mainForm.updateDimensions_cwr(i, mainForm.SelectorFour.SelectedIndex)
        End Sub

    End Class

End Class
