' Defines one operation that maps an input image to a filtered result.
Imports System.Drawing

Public Interface IFilter
    Function ExecuteFilter(ByVal inputImage As Image) As Image
End Interface
