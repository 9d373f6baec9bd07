''' <summary>
''' The nine system panels that deklarace creates, each with its Name (as FormHlavni's Systémy menu
''' looks it up), its system, its title and its background.
''' </summary>
Public Class martingale
    Inherits panelSystemu

    Public Sub New()
        ' The system object is created here, one per panel. The base constructor applies the
        ' designer's first bet and series length to its six rows before anything is drawn.
        MyBase.New(New systemMartingale, "martingale", "Martingale", My.Resources.barvacerna)
    End Sub
End Class

Public Class velkyMartingale
    Inherits panelSystemu

    Public Sub New()
        ' Velký Martingale is built the same way as Martingale. Its system inherits
        ' systemMartingale and differs only in the bet after a loss.
        MyBase.New(New systemVelkyMartingale, "velkyMartingale", "Velký Martingale", My.Resources.barvacervena)
    End Sub
End Class

Public Class antiMartingale
    Inherits panelSystemu

    Public Sub New()
        ' SystemyTesty puts this Name in front of each assertion, so a failing system is named in
        ' the test output.
        MyBase.New(New systemAntiMantingale, "antiMartingale", "Anti Martingale", My.Resources.barvafialova)
    End Sub
End Class

Public Class dalembert
    Inherits panelSystemu

    Public Sub New()
        MyBase.New(New systemDalembert, "dalembert", "D'Alembert", My.Resources.barvamodra)
    End Sub
End Class

Public Class antiDalembert
    Inherits panelSystemu

    Public Sub New()
        MyBase.New(New systemAntiDalembert, "antiDalembert", "Anti D'Alembert", My.Resources.barvaoraznzova)
    End Sub
End Class

Public Class fibonacci
    Inherits panelSystemu

    Public Sub New()
        MyBase.New(New systemFibonacci, "fibonacci", "Fibonacci", My.Resources.barvazelena)
    End Sub
End Class

Public Class antiFibonacci
    Inherits panelSystemu

    Public Sub New()
        MyBase.New(New systemAntiFibonacci, "antiFibonacci", "Anti Fibonacci", My.Resources.barvazluta)
    End Sub
End Class

Public Class oscar
    Inherits panelSystemu

    Public Sub New()
        ' Oscar's grind has the same background as D'Alembert, and 2 nahoru, 2 dolů the same as
        ' Fibonacci. Only their titles and Names tell them apart.
        MyBase.New(New systemOscar, "oscar", "Oscar‘s grind", My.Resources.barvamodra)
    End Sub
End Class

Public Class dveNahoruDveDolu
    Inherits panelSystemu

    Public Sub New()
        MyBase.New(New systemDveNahoruDveDolu, "dveNahoruDveDolu", "2 nahoru, 2 dolů", My.Resources.barvazelena)
    End Sub
End Class
