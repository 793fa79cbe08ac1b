-- The one database of the four parts (SQLite). start.sh creates App_Data/enterprise.db from this file when absent.
-- Columns, types and keys follow the XML definitions and the column classes of each part's Business classes.

-- 004_GalveTor
CREATE TABLE IF NOT EXISTS [CorrectiveAction] (
  [CARNo] TEXT,
  [CategoryID] INTEGER,
  [Type] TEXT,
  [ActionType] TEXT,
  [SubjectOfCAR] TEXT,
  [Priority] TEXT,
  [DepartmentNo] TEXT,
  [ActivatingDate] TEXT,
  [ResponseRequiredDate] TEXT,
  [ResponseDate] TEXT,
  [ClosingDate] TEXT,
  [PartNo] TEXT,
  [Originator] TEXT,
  [OriginatorsCompany] TEXT,
  [AssignedTo] TEXT,
  [ConcernDetails] TEXT,
  [InspectionReportNo] TEXT,
  [RecipientName] TEXT,
  [RootCause] TEXT,
  [CorrectiveAction] TEXT,
  [Review] TEXT,
  [ResponsibleManager] TEXT,
  [Status] TEXT,
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE IF NOT EXISTS [CorrectiveActionTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [PARENT_ID] INTEGER,
  [Category] TEXT,
  [Owner] TEXT,
  [Created] TEXT,
  [Note] TEXT
);
CREATE TABLE IF NOT EXISTS [CorrectiveActions] (
  [CARNo] TEXT,
  [Type] TEXT,
  [Category] TEXT,
  [SubjectOfCAR] TEXT,
  [Priority] TEXT,
  [DepartmentNo] TEXT,
  [ActivatingDate] TEXT,
  [ResponseRequiredDate] TEXT,
  [ResponseDate] TEXT,
  [ClosingDate] TEXT,
  [Originator] TEXT,
  [PartNo] TEXT,
  [AssignedTo] TEXT,
  [OriginatorsCompany] TEXT,
  [InspectionReportNo] TEXT,
  [RecipientName] TEXT,
  [ResponsibleManager] TEXT,
  [Status] TEXT,
  [DepartmentName] TEXT,
  [ConcernDetails] TEXT,
  [RootCause] TEXT,
  [CorrectiveAction] TEXT,
  [Review] TEXT
);
CREATE TABLE IF NOT EXISTS [Customer] (
  [CustomerCode] TEXT NOT NULL,
  [CustomerTitle] TEXT,
  [CategoryID] INTEGER,
  [SalesRepresantative] TEXT,
  [SupportRepresantative] TEXT,
  [CustomerType] TEXT,
  [WebPassword] TEXT,
  [Explanations] TEXT,
  [CustomerSince] TEXT,
  [Currency] TEXT,
  [Picture] BLOB,
  [ABN] TEXT,
  [ABNBranch] TEXT,
  [GLIncomeAccountID] INTEGER,
  [TermsID] INTEGER,
  [BankAccountID] INTEGER,
  [TaxCode] TEXT,
  [UseCustomerTaxCode] INTEGER,
  [CreditLimit] REAL,
  [CurrentBalance] REAL,
  [TotalDeposits] REAL,
  [LastSaleDate] TEXT,
  [LastPaymentDate] TEXT,
  [HighestInvoiceAmount] REAL,
  PRIMARY KEY ([CustomerCode])
);
CREATE TABLE IF NOT EXISTS [CustomerAddress] (
  [CustomerCode] TEXT NOT NULL,
  [AddressTitle] TEXT NOT NULL,
  [Street] TEXT,
  [Street2] TEXT,
  [State] TEXT,
  [City] TEXT,
  [Telephone] TEXT,
  [Telephone2] TEXT,
  [Fax] TEXT,
  [ZipCode] TEXT,
  [Country] TEXT,
  PRIMARY KEY ([CustomerCode], [AddressTitle])
);
CREATE TABLE IF NOT EXISTS [CustomerContact] (
  [CustomerCode] TEXT NOT NULL,
  [ContactName] TEXT NOT NULL,
  [Position] TEXT,
  [Department] TEXT,
  [Telephone] TEXT,
  [Fax] TEXT,
  [Email] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([CustomerCode], [ContactName])
);
CREATE TABLE IF NOT EXISTS [CustomerTask] (
  [CustomerCode] TEXT NOT NULL,
  [TaskID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [TaskDescription] TEXT,
  [TaskDate] TEXT,
  [CustomerContact] TEXT,
  [SalesRepresentative] TEXT,
  [Explanations] TEXT
);
CREATE TABLE IF NOT EXISTS [CustomerTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [PARENT_ID] INTEGER,
  [Category] TEXT,
  [Owner] TEXT,
  [Created] TEXT,
  [Note] TEXT
);
CREATE TABLE IF NOT EXISTS [Distribution] (
  [DocumentNo] TEXT NOT NULL,
  [RevisionNo] TEXT NOT NULL,
  [Recipient] TEXT NOT NULL,
  [ReadDate] TEXT,
  [Note] TEXT,
  PRIMARY KEY ([DocumentNo], [RevisionNo], [Recipient])
);
CREATE TABLE IF NOT EXISTS [Document] (
  [DocumentNo] TEXT NOT NULL,
  [DocumentTitle] TEXT,
  [CategoryID] INTEGER,
  [DocumentType] TEXT,
  [ProjectNumber] TEXT,
  [Code1] TEXT,
  [Code2] TEXT,
  [ReleaseDate] TEXT,
  [LastUpdate] TEXT,
  [Frequency] TEXT,
  [Retain] TEXT,
  [AuthorName] TEXT,
  [DepartmentNo] TEXT,
  [DocumentNote] TEXT,
  [SearchKeywords] TEXT,
  [CopyLocations] TEXT,
  [Draft] INTEGER,
  [Link] INTEGER,
  [Scanned] INTEGER,
  [Report] INTEGER,
  [Diagram] INTEGER,
  [Folder] INTEGER,
  [Web] INTEGER,
  [Project] INTEGER,
  [Expired] INTEGER,
  PRIMARY KEY ([DocumentNo])
);
CREATE TABLE IF NOT EXISTS [Employee] (
  [EmployeeNo] TEXT NOT NULL,
  [FullName] TEXT,
  [HireStartDate] TEXT,
  [HireEndDate] TEXT,
  [SocialSecurityNo] TEXT,
  [DriverLicenseNo] TEXT,
  [HealthCareNo] TEXT,
  [DepartmentCode] TEXT,
  [CurrentPositionID] INTEGER,
  [WageType] TEXT,
  [Notes] TEXT,
  [MaritalStatus] TEXT,
  [Gender] TEXT,
  [BloodType] TEXT,
  [BirthDate] TEXT,
  [Hobbys] TEXT,
  [Street] TEXT,
  [Apartment] TEXT,
  [City] TEXT,
  [State] TEXT,
  [Country] TEXT,
  [Zip] TEXT,
  [OfficePhone] TEXT,
  [PhoneExt] TEXT,
  [HomePhone] TEXT,
  [CellPhone] TEXT,
  [EMail] TEXT,
  [EmergencyContactName] TEXT,
  [EmergencyPhone1] TEXT,
  [EmergencyPhone2] TEXT,
  [EmergencyNote] TEXT,
  [MedicalInformation] TEXT,
  [OtherInformation] TEXT,
  PRIMARY KEY ([EmployeeNo])
);
CREATE TABLE IF NOT EXISTS [EmployeeEducation] (
  [EmployeeNo] TEXT NOT NULL,
  [Date1] TEXT NOT NULL,
  [Date2] TEXT,
  [Education] TEXT,
  [Explanation] TEXT,
  PRIMARY KEY ([EmployeeNo], [Date1])
);
CREATE TABLE IF NOT EXISTS [EmployeeExperiance] (
  [EmployeeNo] TEXT NOT NULL,
  [Date1] TEXT NOT NULL,
  [Date2] TEXT,
  [Experiance] TEXT,
  [Explanation] TEXT,
  PRIMARY KEY ([EmployeeNo], [Date1])
);
CREATE TABLE IF NOT EXISTS [EmployeeList] (
  [EmployeeNo] TEXT,
  [FullName] TEXT,
  [HireStartDate] TEXT,
  [HireEndDate] TEXT,
  [Picture] BLOB,
  [SocialSecurityNo] TEXT,
  [DriverLicenseNo] TEXT,
  [HealthCareNo] TEXT,
  [PositionName] TEXT,
  [DepartmentName] TEXT,
  [WageType] TEXT,
  [Notes] TEXT,
  [MaritalStatus] TEXT,
  [Gender] TEXT,
  [BloodType] TEXT,
  [BirthDate] TEXT,
  [Street] TEXT,
  [Apartment] TEXT,
  [City] TEXT,
  [State] TEXT,
  [Zip] TEXT,
  [OfficePhone] TEXT,
  [PhoneExt] TEXT,
  [HomePhone] TEXT,
  [CellPhone] TEXT,
  [EMail] TEXT,
  [EmergencyContactName] TEXT,
  [EmergencyPhone1] TEXT
);
CREATE TABLE IF NOT EXISTS [EmployeePosition] (
  [EmployeeNo] TEXT NOT NULL,
  [PositionID] INTEGER NOT NULL,
  [StartDate] TEXT NOT NULL,
  [EndDate] TEXT,
  [Note] TEXT,
  PRIMARY KEY ([EmployeeNo], [PositionID], [StartDate])
);
CREATE TABLE IF NOT EXISTS [EmployeePositionTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [UpperID] INTEGER,
  [PositionCode] TEXT,
  [PositionName] TEXT,
  [Notes] TEXT
);
CREATE TABLE IF NOT EXISTS [Equipment] (
  [EquipmentCode] TEXT NOT NULL,
  [Description] TEXT,
  [EquipmentTypeCode] TEXT,
  [ResourceGroupCode] TEXT,
  [GroupCode] TEXT,
  [Status] TEXT,
  [CustomerCode] TEXT,
  [ManufaturerCode] TEXT,
  [DepartmentCode] TEXT,
  [LocationCode] TEXT,
  [WorkCenterCode] TEXT,
  [WarrantyStartDate] TEXT,
  [WarrantyEndDate] TEXT,
  [WarrantyCost] REAL,
  [WarrantyCoverage] TEXT,
  [Model] TEXT,
  [ModelYear] INTEGER,
  [SerialNo] TEXT,
  [PurchaseDate] TEXT,
  [PurchaseAmount] REAL,
  [Vendor] TEXT,
  [ModelNotes] TEXT,
  [GeneralNotes] TEXT,
  PRIMARY KEY ([EquipmentCode])
);
CREATE TABLE IF NOT EXISTS [EquipmentCalibration] (
  [EquipmentCode] TEXT NOT NULL,
  [CalibrationDate] TEXT NOT NULL,
  [CalibrationTitle] TEXT,
  [CalibrationNo] TEXT,
  [CalibrationBy] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([EquipmentCode], [CalibrationDate])
);
CREATE TABLE IF NOT EXISTS [EquipmentMaintenancePlan] (
  [EquipmentCode] TEXT NOT NULL,
  [PlanCode] TEXT NOT NULL,
  [Period] REAL,
  [LastMaintenanceDate] TEXT,
  [NextMaintenanceDate] TEXT,
  PRIMARY KEY ([EquipmentCode], [PlanCode])
);
CREATE TABLE IF NOT EXISTS [EquipmentType] (
  [TypeCode] TEXT NOT NULL,
  [TypeName] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([TypeCode])
);
CREATE TABLE IF NOT EXISTS [Inventory] (
  [StockCode] TEXT NOT NULL,
  [InventoryName] TEXT,
  [Onhand] REAL,
  [UnitCode] TEXT,
  [InventoryTypeID] INTEGER,
  [PartCode] TEXT,
  [UPCCode] TEXT,
  [EANCode] TEXT,
  [PrimaryLocation] TEXT,
  [ManufacturerCode] TEXT,
  [DepartmentCode] TEXT,
  [EconomicOrderQuantity] REAL,
  [LeadTime] REAL,
  [WeightPerUnit] REAL,
  [Dimentions] TEXT,
  [AverageCost] REAL,
  [FIFOCost] REAL,
  [LIFOCost] REAL,
  [SetupTime] REAL,
  [StandardTime] REAL,
  [CycleTime] REAL,
  [SafetyStock] REAL,
  [ManufacturingCapacity] REAL,
  [Status] TEXT,
  [ABC] TEXT,
  [FinishedProduct] INTEGER,
  [PurchasedMaterial] INTEGER,
  [Notes] TEXT,
  [Active] INTEGER,
  [BOMTypeID] INTEGER,
  [BOMNotes] TEXT,
  [GLIncomeAccountID] INTEGER,
  [GLCostOfSoldAccountID] INTEGER,
  [GLInventoryAccountID] INTEGER,
  PRIMARY KEY ([StockCode])
);
CREATE TABLE IF NOT EXISTS [InventoryOnhand] (
  [StockCode] TEXT,
  [InventoryName] TEXT,
  [WarehouseName] TEXT,
  [Location] TEXT,
  [PackageCode] TEXT,
  [OnHand] REAL,
  [UnitCode] TEXT,
  [Minimum] REAL,
  [Maximum] REAL,
  [OrderPoint] REAL,
  [FinishedProduct] INTEGER,
  [PurchasedMaterial] INTEGER,
  [Notes] TEXT,
  [PackageName] TEXT,
  [VariantNo] INTEGER
);
CREATE VIEW IF NOT EXISTS [Issues] AS
SELECT [Issue].[IssueID], [IssueTree].[Category], [Issue].[CustomerCode], [Customer].[CustomerTitle], [Issue].[ProductCode],
  [Product].[ProductName], [Issue].[IssueTitle], [Issue].[IssueDate], [Issue].[CloseDate], [Issue].[Severity], [Issue].[Status]
FROM [Issue] LEFT JOIN [IssueTree] ON [IssueTree].[ID] = [Issue].[CategoryID]
  LEFT JOIN [Customer] ON [Customer].[CustomerCode] = [Issue].[CustomerCode]
  LEFT JOIN [Product] ON [Product].[ProductCode] = [Issue].[ProductCode];
CREATE TABLE IF NOT EXISTS [Product] (
  [ProductCode] TEXT NOT NULL,
  [ProductName] TEXT,
  [CategoryID] INTEGER,
  [StockCode] TEXT,
  [UnitCode] TEXT,
  [CustomersPartCode] TEXT,
  [ProductType] TEXT,
  [DepartmentNo] TEXT,
  [ShortDescription] TEXT,
  [Explanations] TEXT,
  [SmallImage] BLOB,
  [Active] INTEGER,
  PRIMARY KEY ([ProductCode])
);
CREATE TABLE IF NOT EXISTS [ProductFlexible] (
  [ProductCode] TEXT NOT NULL,
  [Field1] TEXT,
  [Field2] TEXT,
  [Field3] TEXT,
  [Field4] TEXT,
  [Field5] TEXT,
  [Field6] TEXT,
  [Field7] TEXT,
  [Field8] TEXT,
  [Field9] TEXT,
  [Field10] TEXT,
  [Field11] TEXT,
  [Field12] TEXT,
  [Field13] TEXT,
  [Field14] TEXT,
  [Field15] TEXT,
  [Field16] TEXT,
  [Field17] TEXT,
  [Field18] TEXT,
  [Field19] TEXT,
  [Field20] TEXT,
  [Field21] TEXT,
  [Field22] TEXT,
  [Field23] TEXT,
  [Field24] TEXT,
  [Field25] TEXT,
  [Field26] TEXT,
  PRIMARY KEY ([ProductCode])
);
CREATE TABLE IF NOT EXISTS [ProductPicture] (
  [ProductCode] TEXT NOT NULL,
  [Picture] BLOB,
  PRIMARY KEY ([ProductCode])
);
CREATE TABLE IF NOT EXISTS [ProductRevision] (
  [ProductCode] TEXT NOT NULL,
  [RevisionNo] TEXT NOT NULL,
  [DateOfChange] TEXT,
  [SummaryOfChange] TEXT,
  [RevisionDetail] TEXT,
  PRIMARY KEY ([ProductCode], [RevisionNo])
);
CREATE TABLE IF NOT EXISTS [ProductTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [PARENT_ID] INTEGER,
  [Category] TEXT,
  [Owner] TEXT,
  [Created] TEXT,
  [Note] TEXT
);
CREATE TABLE IF NOT EXISTS [ProductionOrders] (
  [RecordID] INTEGER,
  [WorkOrderNo] INTEGER,
  [StockCode] TEXT,
  [InventoryName] TEXT,
  [PartCode] TEXT,
  [UnitName] TEXT,
  [RoutingCode] TEXT,
  [RoutingDescription] TEXT,
  [SalesOrderID] INTEGER,
  [LotNo] TEXT,
  [WorkOrderTypeID] INTEGER,
  [Quantity] REAL,
  [BOMCode] TEXT,
  [Priority] TEXT,
  [Status] TEXT,
  [ScheduledDate] TEXT,
  [DepartmentNo] TEXT,
  [DepartmentName] TEXT,
  [StartDate] TEXT
);
CREATE TABLE IF NOT EXISTS [PurchaseOrders] (
  [ID] INTEGER,
  [OrderNo] TEXT,
  [SupplierCode] TEXT,
  [SupplierTitle] TEXT,
  [ShipDate] TEXT,
  [DeliveryDate] TEXT,
  [Status] TEXT,
  [StockCode] TEXT,
  [VariantID] INTEGER,
  [PackageCode] TEXT,
  [Quantity] REAL,
  [UnitCode] TEXT,
  [UnitPrice] REAL,
  [ItemCurrency] TEXT,
  [Total] REAL,
  [InventoryName] TEXT,
  [UnitName] TEXT,
  [PackageName] TEXT,
  [VariantDescription] TEXT,
  [TaxRate] REAL,
  [DiscountRate] REAL,
  [Currency] TEXT,
  [PaymentMethod] TEXT,
  [TermsDescription] TEXT,
  [ShippingMethod] TEXT,
  [OrderDate] TEXT
);
CREATE TABLE IF NOT EXISTS [QualityInspections] (
  [Type] TEXT,
  [OrderNo] TEXT,
  [ArrivingDate] TEXT,
  [PartNo] TEXT,
  [DocumentDate] TEXT,
  [CustomerSupplierCode] TEXT,
  [LotNumber] TEXT,
  [InspectionArea] TEXT,
  [Amount] REAL,
  [DepartmentNo] TEXT,
  [RecordedBy] TEXT,
  [InspectionPlan] TEXT,
  [K1] INTEGER,
  [K2] INTEGER,
  [K3] INTEGER,
  [Priority] TEXT,
  [Inspected] INTEGER,
  [EntryNo] TEXT,
  [ReportNo] TEXT,
  [StartingDate] TEXT,
  [EndingDate] TEXT,
  [RejectedAmount] REAL,
  [Result] TEXT,
  [InspectedBy] TEXT,
  [Responsibility] TEXT,
  [CustomersPartCode] TEXT,
  [PartName] TEXT,
  [Unit] TEXT,
  [BusinessTitle] TEXT,
  [Expr1] TEXT,
  [DepartmentName] TEXT
);
CREATE TABLE IF NOT EXISTS [QualityReturns] (
  [ReturnNo] TEXT,
  [PartNo] TEXT,
  [CustomerSupplierCode] TEXT,
  [Source] TEXT,
  [ReportNo] TEXT,
  [OrderNo] TEXT,
  [ReturnDate] TEXT,
  [DepartmentNo] TEXT,
  [Amount] REAL,
  [CARNo] TEXT,
  [CustomersPartCode] TEXT,
  [PartName] TEXT,
  [Unit] TEXT,
  [BusinessTitle] TEXT,
  [DepartmentName] TEXT,
  [EntryNo] TEXT,
  [ArrivingDate] TEXT,
  [Result] TEXT,
  [InspectedBy] TEXT,
  [LotNumber] TEXT,
  [K1] INTEGER,
  [K2] INTEGER,
  [K3] INTEGER,
  [InspectionPlan] TEXT,
  [Priority] TEXT,
  [Type] TEXT
);
CREATE TABLE IF NOT EXISTS [Revision] (
  [DocumentNo] TEXT NOT NULL,
  [RevisionNo] TEXT NOT NULL,
  [Created] TEXT,
  [DateOfChange] TEXT,
  [SummaryOfChange] TEXT,
  [RevisionDetail] TEXT,
  [TrainingNeeded] INTEGER,
  [TrainingDuration] REAL,
  [EmailListTo] TEXT,
  [EmailListCC] TEXT,
  [EmailSubject] TEXT,
  [EmailMessage] TEXT,
  [FilePath] TEXT,
  [Draft] INTEGER,
  [Expired] INTEGER,
  PRIMARY KEY ([DocumentNo], [RevisionNo])
);
CREATE TABLE IF NOT EXISTS [SalesOrders] (
  [ID] INTEGER,
  [OrderNo] TEXT,
  [SalesOfferNo] TEXT,
  [CustomerTitle] TEXT,
  [CustomerCode] TEXT,
  [SalesRepresentative] TEXT,
  [CustomerContact] TEXT,
  [ShipDate] TEXT,
  [FOB] TEXT,
  [Currency] TEXT,
  [CurrencyDate] TEXT,
  [SubTotal] REAL,
  [FreightTotal] REAL,
  [OtherTotal] REAL,
  [GrandTotal] REAL,
  [Status] TEXT,
  [DeliveryDate] TEXT,
  [ProductCode] TEXT,
  [Quantity] REAL,
  [UnitCode] TEXT,
  [ItemCurrency] TEXT,
  [UnitPrice] REAL,
  [Total] REAL,
  [ProductName] TEXT,
  [StockCode] TEXT,
  [PackageName] TEXT,
  [VariantName] TEXT,
  [PaymentMethod] TEXT,
  [TermsDescription] TEXT,
  [OrderDate] TEXT,
  [DiscountRate] REAL,
  [TaxRate] REAL
);
CREATE TABLE IF NOT EXISTS [Supplier] (
  [SupplierCode] TEXT NOT NULL,
  [SupplierTitle] TEXT,
  [CategoryID] INTEGER,
  [PurchaseRepresantative] TEXT,
  [SupportRepresantative] TEXT,
  [SupplierType] TEXT,
  [Explanations] TEXT,
  [CustomerSince] TEXT,
  [Currency] TEXT,
  [Picture] BLOB,
  [ABN] TEXT,
  [ABNBranch] TEXT,
  [GLExpenseAccountID] INTEGER,
  [TermsID] INTEGER,
  [BankAccountID] INTEGER,
  [TaxCode] TEXT,
  [UseCustomerTaxCode] INTEGER,
  [CreditLimit] REAL,
  [CurrentBalance] REAL,
  [TotalDeposits] REAL,
  [LastSaleDate] TEXT,
  [LastPaymentDate] TEXT,
  [HighestInvoiceAmount] REAL,
  PRIMARY KEY ([SupplierCode])
);
CREATE TABLE IF NOT EXISTS [SupplierAddress] (
  [SupplierCode] TEXT NOT NULL,
  [AddressTitle] TEXT NOT NULL,
  [Street] TEXT,
  [Street2] TEXT,
  [State] TEXT,
  [City] TEXT,
  [Telephone] TEXT,
  [Telephone2] TEXT,
  [Fax] TEXT,
  [ZipCode] TEXT,
  [Country] TEXT,
  PRIMARY KEY ([SupplierCode], [AddressTitle])
);
CREATE TABLE IF NOT EXISTS [SupplierContact] (
  [SupplierCode] TEXT NOT NULL,
  [ContactName] TEXT NOT NULL,
  [Position] TEXT,
  [Department] TEXT,
  [Telephone] TEXT,
  [Fax] TEXT,
  [Email] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([SupplierCode], [ContactName])
);
CREATE TABLE IF NOT EXISTS [SupplierTask] (
  [SupplierCode] TEXT NOT NULL,
  [TaskID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [TaskDescription] TEXT,
  [TaskDate] TEXT,
  [SupplierContact] TEXT,
  [PurchasingRepresentative] TEXT,
  [Explanations] TEXT
);
CREATE TABLE IF NOT EXISTS [SupplierTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [PARENT_ID] INTEGER,
  [Category] TEXT,
  [Owner] TEXT,
  [Created] TEXT,
  [Note] TEXT
);
CREATE TABLE IF NOT EXISTS [TrainingEvents] (
  [EventNo] TEXT,
  [EventTitle] TEXT,
  [EventTypeCode] TEXT,
  [TypeDescription] TEXT,
  [Category] TEXT,
  [CourseCode] TEXT,
  [InstructorCode] TEXT,
  [RefStandard] TEXT,
  [RefAudit] TEXT,
  [Status] TEXT,
  [ScheduledStartDate] TEXT,
  [ScheduledEndDate] TEXT,
  [ActualStartDate] TEXT,
  [ActualEndDate] TEXT,
  [BudgetCost] REAL,
  [ActualCost] REAL,
  [InstructorName] TEXT,
  [CourseName] TEXT
);
CREATE TABLE IF NOT EXISTS [WarehouseReceipts] (
  [ReceiptNo] INTEGER,
  [WaybillNo] TEXT,
  [WarehouseCode] TEXT,
  [TransactionType] TEXT,
  [ReceiptDate] TEXT,
  [ReceiptDescription] TEXT,
  [ShipDate] TEXT,
  [ShipTo] TEXT,
  [DeliveryDate] TEXT,
  [Delay] INTEGER,
  [LotNo] TEXT,
  [CompanyCode] TEXT,
  [ID] INTEGER,
  [StockCode] TEXT,
  [VariantNo] INTEGER,
  [PackageCode] TEXT,
  [PartListID] INTEGER,
  [Quantity] REAL,
  [Location] TEXT,
  [UnitCode] TEXT,
  [UnitPrice] REAL,
  [InventoryName] TEXT,
  [PackageName] TEXT,
  [UnitName] TEXT,
  [SupplierTitle] TEXT,
  [CustomerTitle] TEXT,
  [TypeName] TEXT,
  [VariantDescription] TEXT,
  [WarehouseName] TEXT
);

-- 003_CyveNia
CREATE TABLE IF NOT EXISTS [MaintenanceType] (
  [TypeCode] TEXT NOT NULL,
  [TypeName] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([TypeCode])
);
CREATE TABLE IF NOT EXISTS [MaintenanceLocation] (
  [LocationCode] TEXT NOT NULL,
  [LocationName] TEXT,
  [Notes] TEXT,
  [DepartmentCode] TEXT,
  PRIMARY KEY ([LocationCode])
);
CREATE TABLE IF NOT EXISTS [MaintenanceBreakdown] (
  [BreakdownCode] TEXT NOT NULL,
  [BreakdownName] TEXT,
  PRIMARY KEY ([BreakdownCode])
);
CREATE TABLE IF NOT EXISTS [MaintenanceMandatoryRequest] (
  [RequestID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [RequestTitle] TEXT,
  [TypeCode] TEXT,
  [GroupCode] TEXT,
  [EquipmentCode] TEXT,
  [SerialNo] TEXT,
  [CustomerCode] TEXT,
  [ProductCode] TEXT,
  [DepartmentCode] TEXT,
  [LocationCode] TEXT,
  [RequestDate] TEXT,
  [RequestBy] TEXT,
  [Priority] TEXT,
  [RequestDetail] TEXT,
  [Status] TEXT
);
CREATE TABLE IF NOT EXISTS [MaintenanceMandatoryRequestBreakdown] (
  [RequestID] INTEGER NOT NULL,
  [BreakdownCode] TEXT NOT NULL,
  [Explanation] TEXT,
  PRIMARY KEY ([RequestID], [BreakdownCode])
);
INSERT OR IGNORE INTO [MaintenanceType] ([TypeCode], [TypeName]) VALUES ('PREV', 'Preventive'), ('CORR', 'Corrective'), ('INSP', 'Inspection');
INSERT OR IGNORE INTO [MaintenanceLocation] ([LocationCode], [LocationName]) VALUES ('SITE', 'Customer site'), ('WORKSHOP', 'Workshop');
INSERT OR IGNORE INTO [MaintenanceBreakdown] ([BreakdownCode], [BreakdownName]) VALUES ('ELEC', 'Electrical'), ('MECH', 'Mechanical'), ('SOFT', 'Software');

-- 002_SeldeTia
CREATE TABLE IF NOT EXISTS [Issue] (
  [IssueID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [CustomerCode] TEXT NOT NULL,
  [IssueTitle] TEXT,
  [IssueDate] TEXT,
  [Problem] TEXT,
  [CustomerContact] TEXT,
  [SupportRepresentative] TEXT,
  [CategoryID] INTEGER,
  [ProductCode] TEXT,
  [SerialNo] TEXT,
  [ProjectDocNo] TEXT,
  [Resolution] TEXT,
  [CloseDate] TEXT,
  [Satisfaction] INTEGER,
  [Severity] TEXT,
  [Status] TEXT
);
CREATE TABLE IF NOT EXISTS [IssueAction] (
  [IssueID] INTEGER NOT NULL,
  [ActionDate] TEXT NOT NULL,
  [ActionDescription] TEXT,
  [Attachment1] BLOB,
  [Attachment2] BLOB,
  [Attachment3] BLOB,
  PRIMARY KEY ([IssueID], [ActionDate])
);
CREATE TABLE IF NOT EXISTS [IssueTree] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [PARENT_ID] INTEGER,
  [Category] TEXT,
  [Owner] TEXT,
  [Created] TEXT
);
CREATE TABLE IF NOT EXISTS [Project] (
  [DocumentNo] TEXT NOT NULL PRIMARY KEY,
  [ProjectCode] TEXT,
  [ProjectTitle] TEXT,
  [ProjectManager] TEXT,
  [ProjectAssistant] TEXT,
  [DepartmentNo] TEXT,
  [ProductCode] TEXT NOT NULL,
  [CustomerCode] TEXT NOT NULL,
  [StartDate] TEXT,
  [EndDate] TEXT
);

-- 001_ZenvoVo
CREATE TABLE IF NOT EXISTS [Applicant] (
  [ID] INTEGER PRIMARY KEY AUTOINCREMENT,
  [ApplicantNo] INTEGER,
  [FullName] TEXT,
  [EMail] TEXT,
  [Password] TEXT,
  [Photo] BLOB,
  [ResumeFile] BLOB,
  [Reference] TEXT,
  [RecruiterCode] TEXT,
  [JobCode] TEXT,
  [DepartmentCode] TEXT,
  [Date] TEXT,
  [Objective] TEXT,
  [SocialSecurityNo] TEXT,
  [DriverLicenseNo] TEXT,
  [HealthCareNo] TEXT,
  [GroupCode] TEXT,
  [MaritalStatus] TEXT,
  [Gender] TEXT,
  [BloodType] TEXT,
  [BirthDate] TEXT,
  [Street] TEXT,
  [Apartment] TEXT,
  [City] TEXT,
  [State] TEXT,
  [Country] TEXT,
  [Zip] TEXT,
  [OfficePhone] TEXT,
  [PhoneExt] TEXT,
  [HomePhone] TEXT,
  [CellPhone] TEXT,
  [PersonalWebPage] TEXT,
  [MedicalInformation] TEXT,
  [OtherInformation] TEXT
);
CREATE TABLE IF NOT EXISTS [ApplicantEducation] (
  [ID] INTEGER NOT NULL,
  [Date1] TEXT NOT NULL,
  [Date2] TEXT,
  [Education] TEXT,
  [Explanation] TEXT,
  PRIMARY KEY ([ID], [Date1])
);
CREATE TABLE IF NOT EXISTS [ApplicantExperiance] (
  [ID] INTEGER NOT NULL,
  [Date1] TEXT NOT NULL,
  [Date2] TEXT,
  [Experiance] TEXT,
  [Explanation] TEXT,
  PRIMARY KEY ([ID], [Date1])
);
CREATE TABLE IF NOT EXISTS [ApplicantQualification] (
  [ID] INTEGER NOT NULL,
  [QualificationCode] TEXT NOT NULL,
  [Degree] INTEGER,
  [Explanations] TEXT,
  PRIMARY KEY ([ID], [QualificationCode])
);
CREATE TABLE IF NOT EXISTS [ApplicantReference] (
  [ID] INTEGER NOT NULL,
  [Name] TEXT NOT NULL,
  [Title] TEXT,
  [Company] TEXT,
  [Address] TEXT,
  [Phone] TEXT,
  PRIMARY KEY ([ID], [Name])
);
CREATE TABLE IF NOT EXISTS [RecruitingCurrentOpenings] (
  [ID] INTEGER NOT NULL,
  [Date] TEXT,
  [Title] TEXT,
  [Explantions] TEXT,
  PRIMARY KEY ([ID])
);
CREATE TABLE IF NOT EXISTS [RecruitingCurrentOpeningsDetail] (
  [ID] INTEGER NOT NULL,
  [JobCode] TEXT NOT NULL,
  [Reference] TEXT NOT NULL,
  [RecruiterCode] TEXT,
  [DepartmentCode] TEXT,
  [JobDescription] TEXT,
  PRIMARY KEY ([ID], [JobCode], [Reference])
);
CREATE TABLE IF NOT EXISTS [RecruitingJob] (
  [JobCode] TEXT NOT NULL,
  [JobName] TEXT,
  [JobTypeCode] TEXT,
  [JobQualifications] TEXT,
  [JobDescription] TEXT,
  [Hours] TEXT,
  [Salary] TEXT,
  PRIMARY KEY ([JobCode])
);
CREATE TABLE IF NOT EXISTS [RecruitingJobQualification] (
  [JobCode] TEXT NOT NULL,
  [QualificationCode] TEXT NOT NULL,
  [Degree] INTEGER,
  PRIMARY KEY ([JobCode], [QualificationCode])
);
CREATE TABLE IF NOT EXISTS [RecruitingQualification] (
  [QualificationCode] TEXT NOT NULL,
  [QualificationName] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([QualificationCode])
);
CREATE TABLE IF NOT EXISTS [RecruitingRecruiter] (
  [RecruiterCode] TEXT NOT NULL,
  [RecruiterName] TEXT,
  [Notes] TEXT,
  PRIMARY KEY ([RecruiterCode])
);
CREATE TABLE IF NOT EXISTS [RecruitingWebSecurity] (
  [ID] INTEGER NOT NULL,
  [Alias] TEXT,
  [Password] TEXT,
  [Email] TEXT,
  PRIMARY KEY ([ID])
);

-- Starter rows of the lookup tables that no page edits, so that their drop-downs and filters have choices.
INSERT OR IGNORE INTO [EquipmentType] ([TypeCode], [TypeName]) VALUES ('MECH', 'Mechanical'), ('ELEC', 'Electrical'), ('TOOL', 'Tool');
INSERT OR IGNORE INTO [CustomerTree] ([ID], [Category]) VALUES (1, 'Retail'), (2, 'Wholesale'), (3, 'Government');
INSERT OR IGNORE INTO [SupplierTree] ([ID], [Category]) VALUES (1, 'Raw materials'), (2, 'Parts'), (3, 'Services');
INSERT OR IGNORE INTO [ProductTree] ([ID], [Category]) VALUES (1, 'Finished goods'), (2, 'Components'), (3, 'Spare parts');
INSERT OR IGNORE INTO [CorrectiveActionTree] ([ID], [Category]) VALUES (1, 'Quality'), (2, 'Delivery'), (3, 'Safety');
INSERT OR IGNORE INTO [EmployeePositionTree] ([ID], [PositionCode], [PositionName]) VALUES (1, 'MGR', 'Manager'), (2, 'ENG', 'Engineer'), (3, 'OPR', 'Operator');
