''' <summary>
''' The program's forms, as default instances: each is made on first use and again after it is disposed.
''' </summary>
Public NotInheritable Class ReportContext
    Public NotInheritable Class Forms
        Private Shared _mainScreen As ReportForm
        Private Shared _alternateScreen As EntitlementForm

        Public Shared Property MainScreen As ReportForm
            Get
                If _mainScreen Is Nothing OrElse _mainScreen.IsDisposed Then _mainScreen = New ReportForm()
                Return _mainScreen
            End Get
            Set(value As ReportForm)
                _mainScreen = value
            End Set
        End Property

        Public Shared Property AlternateScreen As EntitlementForm
            Get
                If _alternateScreen Is Nothing OrElse _alternateScreen.IsDisposed Then _alternateScreen = New EntitlementForm()
                Return _alternateScreen
            End Get
            Set(value As EntitlementForm)
                _alternateScreen = value
            End Set
        End Property

        ''' <summary>The chart builder's name for the report form: the same instance.</summary>
        Public Shared ReadOnly Property ChartForm As ReportForm
            Get
                Return MainScreen
            End Get
        End Property
    End Class
End Class
