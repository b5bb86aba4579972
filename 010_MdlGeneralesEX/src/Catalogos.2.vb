Partial Class Catalogos

    Partial Class BUQUESHISTORICODataTable

    End Class


    Partial Class BUQUESOPERACIONDataTable

    End Class

    Partial Class BUQUESPROGRAMADOSDataTable

    End Class

End Class
