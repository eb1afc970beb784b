Partial Public Class GarvoZaAJDataset
End Class
