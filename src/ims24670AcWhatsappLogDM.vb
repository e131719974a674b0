Partial Class ims24670AcWhatsappLogDM

End Class
