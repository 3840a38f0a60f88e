' Holds the shared web service client and session GUID that the feedback form sends feedback with.
Namespace zenmeVan
Public Class GV

    Public Shared norvetraWebService As norvetraLizenz.norvetraLizenz
    Public Shared SessionGUID As Guid

End Class
End Namespace
