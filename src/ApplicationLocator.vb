' Holds the database engine that DelimitedFieldWriter opens UserData.mdb through.
Friend Module ApplicationLocator
    Public ReadOnly Engine As Object = New DAO.DBEngine
End Module
