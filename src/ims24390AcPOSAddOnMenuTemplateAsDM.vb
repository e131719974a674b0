'---------------------------------------------------------------------
'
' Class Name: ims24390AcPOSAddOnMenuTemplateAsDM
'
'Dataset Fields:
'
'AcPOSAddOnMenuTemplateAsID	string	
'AcLocationID	string	
'AcTerminalID	string	
'AcPOSAddOnMenuTemplateMID	string	
'CreateBy	string	
'CreateDate	date	
'EditBy	string	
'EditDate	date	
'Stamp	integer	
'AcLocationDesc	string	
'AcPOSAddOnMenuTemplateMDesc	string	
'AcCompanyID	string	
'
'---------------------------------------------------------------------
Partial Class ims24390AcPOSAddOnMenuTemplateAsDM
End Class
