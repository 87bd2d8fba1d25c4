Partial Class dsArticulosQuabeRa


End Class
