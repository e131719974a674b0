Partial Class ims31920PopAcBIReportETLTaskDM

End Class
