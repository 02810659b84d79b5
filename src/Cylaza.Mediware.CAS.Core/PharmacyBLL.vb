Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.SqlDataLayer

Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>
    ''' The pharmacy parameter page's reads and its save.
    ''' </summary>
    Public Class PharmacyBLL
        Private ReadOnly _dal As New PharmacyDAL

        ''' <summary>
        ''' The patient types, with the columns Pt_Code and Ptc_Desc.
        ''' </summary>
        Public Function GetPattypeNameAndCode() As DataTable
            Return _dal.GetPattypeNameAndCode()
        End Function

        ''' <summary>
        ''' The parameter row of the hospital and outlet with its joined columns, or no row.
        ''' </summary>
        Public Function GetParamDetails(ByVal hoCode As String, ByVal ouCode As String) As DataTable
            Return _dal.GetParamDetails(hoCode, ouCode)
        End Function

        ''' <summary>
        ''' The counter's numbering row, or no row.
        ''' </summary>
        Public Function GetPhCounterDetails(ByVal counter As String) As DataTable
            Return _dal.GetPhCounterDetails(counter)
        End Function

        ''' <summary>
        ''' Writes the six DTOs in one transaction, inserting any row that is missing. Returns False,
        ''' with nothing written and the exception logged, when the save fails.
        ''' </summary>
        Public Function SavePharmacyParameter(ByVal editParamDto As PharmacyParamDto, ByVal multiHospdto As MultiHospitalDto, ByVal hosDto As HospitalDto,
                                              ByVal phDto As PharmDto, ByVal ouDto As OutletDto, ByVal phCounterDto As PhCounterDto) As Boolean
            Try
                _dal.SavePharmacyParameter(editParamDto, multiHospdto, hosDto, phDto, ouDto, phCounterDto)
                Return True
            Catch ex As Exception
                Dim objGenFun As New GenFunction
                objGenFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message, ex, "", "")
                Return False
            End Try
        End Function

    End Class

End Namespace
