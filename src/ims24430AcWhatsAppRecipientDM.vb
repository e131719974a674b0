Partial Class ims24430AcWhatsAppRecipientDM

End Class
