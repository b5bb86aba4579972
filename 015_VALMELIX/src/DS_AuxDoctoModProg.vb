Partial Class DS_AuxDoctoModProg
End Class
