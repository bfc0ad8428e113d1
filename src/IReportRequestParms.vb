' Declares a ToString member that report request parameter objects must provide.
Option Strict On

Public Interface IReportRequestParms
    Function ToString() As String
End Interface
