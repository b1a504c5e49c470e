' Holds the database engine that DelimitedFieldWriter opens UserData.mdb through.
Friend Module DaoEngine
    Public ReadOnly Engine As New DAO.DBEngine
End Module
