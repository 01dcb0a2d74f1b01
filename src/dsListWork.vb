Partial Class dsListWork

    Partial Class dtSBR005DataTable

    End Class
End Class
