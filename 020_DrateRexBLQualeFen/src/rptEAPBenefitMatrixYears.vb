''' <summary>
''' The EAP benefit matrix reports of each matrix year. They print the application's own matrix lines
''' and benefits the same way; the form picks the class by the application's date and program year.
''' </summary>
Public Class rptEAPBenefitMatrix2005
    Inherits rptEAPBenefitMatrix

    ''' <summary>
    ''' This class adds nothing to rptEAPBenefitMatrix: the base constructor builds the header, the
    ''' detail lines, the totals and the year filter, so any change there reaches every year class.
    ''' </summary>
    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

''' <summary>
''' The year in the class name does not change the output, because the base filters the matrix lines
''' by the application's ProgramYear, not by the class.
''' </summary>
Public Class rptEAPBenefitMatrix2006
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2007
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2008
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

''' <summary>
''' For example, this class given an application with ProgramYear 2009 shows the rows where
''' EAPProgramYear=2009, but given ProgramYear 2008 it shows the rows with no year.
''' </summary>
Public Class rptEAPBenefitMatrix2009
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2010
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2011
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2012
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

Public Class rptEAPBenefitMatrix2013
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class

''' <summary>
''' Another matrix year follows the same pattern: inherit from rptEAPBenefitMatrix and pass the
''' application to the base constructor.
''' </summary>
Public Class rptEAPBenefitMatrix2014
    Inherits rptEAPBenefitMatrix

    Public Sub New(ByVal oApplication As DrateRex.BL.App.Application)
        MyBase.New(oApplication)
    End Sub

End Class
