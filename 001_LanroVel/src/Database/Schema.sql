-- Database schema of the program: every table and column that the typed DataSet, the LINQ to SQL
-- mappings, the SQL texts and the report queries use. Applying it creates what is missing and
-- leaves what exists; the rows a first start needs are added only when their table is empty.
-- Batches are separated by GO lines.

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Company')
CREATE TABLE [dbo].[Company] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CompanyName] varchar(255) NULL,
    [CompanyAddress] varchar(max) NULL,
    [Company GST-Tin] varchar(50) NULL,
    [Tearm&Condition] varchar(max) NULL,
    [Logo] varbinary(max) NULL,
    [Pan No] varchar(50) NULL,
    [CompanyState] varchar(50) NOT NULL,
    [Phone] varchar(50) NULL,
    [Notes] varchar(max) NULL,
    [ExtraLine] varchar(max) NULL,
    [From] varchar(max) NULL,
    [EmailPassword] varchar(max) NULL,
    [EmailDisplayName] varchar(max) NULL,
    [EmailHost] varchar(max) NULL,
    [SMSURL] varchar(max) NULL,
    [SMSResponse] varchar(50) NULL,
    [date] date NULL,
    [Send Invoice Copy To Me] bit NULL,
    [New Sale Prefix] varchar(50) NULL,
    [New Sale Last] int NULL,
    [New Receipt Prefix] varchar(50) NULL,
    [New Receipt Last] int NULL,
    [New Expense Prefix] varchar(50) NULL,
    [New Expense Last] int NULL,
    [Invoice Length] int NULL,
    [ActiveBank] int NULL,
    [ActiveBak] int NULL,
    [Park_perfix] varchar(50) NULL,
    [Park_LastID] int NULL,
    [DeliveryChallnLast] int NULL,
    [DelivryChallan_Perfix] varchar(50) NULL,
    [Qt_Perfix] varchar(50) NULL,
    [Qt_Last] int NULL,
    [Alter_SMS] varchar(500) NULL,
    [Alert_Email] varchar(500) NULL,
    [Kot_No] int NULL,
    [GstPer] float NULL,
    [IsPaid] bit NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Login')
CREATE TABLE [dbo].[Login] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] varchar(50) NULL,
    [UserPassword] varchar(50) NULL,
    [RoleMode] varchar(50) NULL,
    [Json] varchar(max) NULL,
    [userid] int NULL,
    [ISManager] bit NULL,
    [IsPOS] bit NULL,
    [Adjust_Pwd] varchar(50) NULL,
    [IsKot] bit NULL,
    [IsCaptain] bit NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'AllowUserForCompany')
CREATE TABLE [dbo].[AllowUserForCompany] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [UserName] int NULL,
    [Company] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'State')
CREATE TABLE [dbo].[State] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [State] varchar(50) NULL,
    [Tin] varchar(10) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Business')
CREATE TABLE [dbo].[Business] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business Name] varchar(255) NULL,
    [Role] varchar(50) NULL,
    [User ID] varchar(50) NULL,
    [User Name] varchar(50) NOT NULL,
    [GST Tin] varchar(50) NULL,
    [Adhar No] varchar(50) NULL,
    [Pan No] varchar(50) NULL,
    [Mobile] varchar(50) NULL,
    [State] varchar(50) NOT NULL,
    [Address] varchar(max) NULL,
    [Company Code] int NULL,
    [PinCode] int NULL,
    [City] varchar(max) NULL,
    [Email ID] varchar(max) NULL,
    [LandLine No] varchar(50) NULL,
    [Group] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblBusinessGroup')
CREATE TABLE [dbo].[tblBusinessGroup] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [GroupName] varchar(100) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Business Balance')
CREATE TABLE [dbo].[Business Balance] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business] int NULL,
    [CreditDebit] float NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Business Balance Ledger')
CREATE TABLE [dbo].[Business Balance Ledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date NULL,
    [Type] varchar(50) NULL,
    [Doc No] varchar(50) NULL,
    [Bank Name] int NULL,
    [Credit] float NULL,
    [Debit] float NULL,
    [Company Code] int NULL,
    [Identy] int NULL,
    [Closing Balance] float NULL,
    [Note] varchar(255) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Banks')
CREATE TABLE [dbo].[Banks] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Bank Name] varchar(255) NULL,
    [A/C No] varchar(50) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Bank Balance')
CREATE TABLE [dbo].[Bank Balance] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [BankName] int NULL,
    [Company Code] int NULL,
    [Clossing Balance] float NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Bank Balance Ledger')
CREATE TABLE [dbo].[Bank Balance Ledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date NULL,
    [Type] varchar(50) NULL,
    [Doc No] varchar(100) NULL,
    [Remark] varchar(max) NULL,
    [Credit] float NULL,
    [Debit] float NULL,
    [Company Code] int NULL,
    [identy] int NULL,
    [Closing Balance] float NULL,
    [note] varchar(255) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'HSN')
CREATE TABLE [dbo].[HSN] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [HSN_Code] varchar(50) NULL,
    [Description] varchar(max) NULL,
    [Channel] varchar(50) NULL,
    [IGST] float NULL,
    [CGST] float NULL,
    [SGST] float NULL,
    [CESS] float NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Item')
CREATE TABLE [dbo].[Item] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item Name] varchar(max) NULL,
    [Type] varchar(50) NULL,
    [HSN/SAC] varchar(50) NULL,
    [HSN/SAC Detail] varchar(max) NULL,
    [SKU/Barcode] varchar(100) NULL,
    [IGST] float NULL,
    [SGST] float NULL,
    [CGST] float NULL,
    [CESS] float NULL,
    [Cost] float NULL,
    [Low Stock Alert] int NULL,
    [Get Order On Alert] int NULL,
    [Selling Price] float NULL,
    [Purchase Price] float NULL,
    [Measure] varchar(50) NULL,
    [Discount] float NULL,
    [Description] varchar(max) NULL,
    [Company Code] int NULL,
    [ExpireDate] date NULL,
    [Group] varchar(100) NULL,
    [Send SMS On Low Stock] bit NULL,
    [Sell Include Tax] bit NULL,
    [Purchase Include Tax] bit NULL,
    [Status] bit NULL,
    [Product Type] int NULL,
    [Tag] int NULL,
    [Brand] int NULL,
    [Variant Type] int NULL,
    [Variant Name] varchar(255) NULL,
    [Find Key] int NULL,
    [Hilight Tag] int NULL,
    [RateEditable] bit NULL,
    [AskWeight] bit NULL,
    [Weight] float NULL,
    [Image] varbinary(max) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Item Group')
CREATE TABLE [dbo].[Item Group] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Group Name] varchar(100) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Brand')
CREATE TABLE [dbo].[Brand] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255) NULL,
    [Company Code] int NULL,
    [ProductType] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Product Type')
CREATE TABLE [dbo].[Product Type] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Tag')
CREATE TABLE [dbo].[Tag] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Variant Type')
CREATE TABLE [dbo].[Variant Type] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Type] varchar(255) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Measurement')
CREATE TABLE [dbo].[Measurement] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(50) NULL,
    [Value] varchar(50) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblOffer')
CREATE TABLE [dbo].[tblOffer] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Name] varchar(255) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblInventory')
CREATE TABLE [dbo].[tblInventory] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] int NULL,
    [Company Code] int NULL,
    [CreditDebit] int NULL,
    [Notes] varchar(max) NULL,
    [Warn Quantity] int NULL,
    [ReOrder Quantity] int NULL,
    [Notify] bit NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblinventoryledger')
CREATE TABLE [dbo].[tblinventoryledger] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] int NULL,
    [Sold] int NULL,
    [Purchased] int NULL,
    [Available] int NULL,
    [Date] date NULL,
    [Type] varchar(50) NULL,
    [Doc No] varchar(100) NULL,
    [Note] varchar(200) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

-- An item's current stock (tblInventory.CreditDebit) follows its stock ledger: each new ledger row's
-- Available becomes the item's stock.
CREATE OR ALTER TRIGGER [dbo].[tblinventoryledger_Stock] ON [dbo].[tblinventoryledger] AFTER INSERT AS
SET NOCOUNT ON;
UPDATE [dbo].[tblInventory] SET [CreditDebit] = (SELECT TOP 1 i.[Available] FROM inserted i WHERE i.[Item] = [tblInventory].[Item] ORDER BY i.[id] DESC)
WHERE [Item] IN (SELECT [Item] FROM inserted);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Multi_PriceMaster')
CREATE TABLE [dbo].[Multi_PriceMaster] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item_ID] int NULL,
    [Category_ID] int NULL,
    [Category_Name] varchar(100) NULL,
    [Price] decimal(18,2) NULL,
    [Compny_ID] int NULL,
    [Description] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [Type] varchar(max) NULL,
    [Selling Price] float NULL,
    [Sell Include Tax] bit NULL,
    [Different] float NULL,
    [Per] float NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblremember')
CREATE TABLE [dbo].[tblremember] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Title] varchar(255) NULL,
    [Info] varchar(255) NULL,
    [NotifyDate] datetime NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Sale Invoice')
CREATE TABLE [dbo].[Sale Invoice] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50) NULL,
    [Invoice Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Business Name] varchar(max) NULL,
    [Billing Address] varchar(max) NULL,
    [Shipping Address] varchar(max) NULL,
    [Company Code] int NULL,
    [Advance] varchar(50) NULL,
    [Eco_ Ope_ GSTTin] varchar(max) NULL,
    [Eco_ Merchant Id] varchar(max) NULL,
    [Total Invoice] float NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [GST Tin] varchar(50) NULL,
    [Role] varchar(50) NULL,
    [Group] int NULL,
    [Month] varchar(50) NULL,
    [Year] int NULL,
    [OverAllDiscount] float NULL,
    [POSOverAllDiscounnt] float NULL,
    [POSfinalpayment] float NULL,
    [RoundUpValue] int NULL,
    [GSTRATE] float NULL,
    [GSTDISCOUNT] float NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Salesman_ID] int NULL,
    [Table_ID] int NULL,
    [Captain_ID] int NULL,
    [Waiter_Id] int NULL,
    [OrderType] varchar(100) NULL,
    [Ispaid] varchar(50) NULL,
    [Is_Deleted] bit NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Sale_Invoice_Return')
CREATE TABLE [dbo].[Sale_Invoice_Return] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50) NULL,
    [Invoice Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Business Name] varchar(max) NULL,
    [Billing Address] varchar(max) NULL,
    [Shipping Address] varchar(max) NULL,
    [Company Code] int NULL,
    [Advance] varchar(50) NULL,
    [Eco_ Ope_ GSTTin] varchar(max) NULL,
    [Eco_ Merchant Id] varchar(max) NULL,
    [Total Invoice] float NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [GST Tin] varchar(50) NULL,
    [Role] varchar(50) NULL,
    [Group] int NULL,
    [Month] varchar(50) NULL,
    [Year] int NULL,
    [OverAllDiscount] float NULL,
    [POSOverAllDiscounnt] float NULL,
    [POSfinalpayment] float NULL,
    [RoundUpValue] int NULL,
    [GSTRATE] float NULL,
    [GSTDISCOUNT] float NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Delivery_Challan')
CREATE TABLE [dbo].[Delivery_Challan] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Challan ID] varchar(50) NULL,
    [Challan Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Business Name] varchar(max) NULL,
    [Billing Address] varchar(max) NULL,
    [Shipping Address] varchar(max) NULL,
    [Company Code] int NULL,
    [Advance] varchar(50) NULL,
    [Eco_ Ope_ GSTTin] varchar(max) NULL,
    [Eco_ Merchant Id] varchar(max) NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [GST Tin] varchar(50) NULL,
    [Role] varchar(50) NULL,
    [Total Invoice] float NULL,
    [Group] int NULL,
    [Month] varchar(50) NULL,
    [Year] int NULL,
    [OverAllDiscount] float NULL,
    [POSOverAllDiscounnt] float NULL,
    [POSfinalpayment] float NULL,
    [RoundUpValue] int NULL,
    [GSTRATE] float NULL,
    [GSTDISCOUNT] float NULL,
    [User_ID] int NULL,
    [Counter_Name] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Quotation')
CREATE TABLE [dbo].[Quotation] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Quotation ID] varchar(50) NULL,
    [Quotation Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Business Name] varchar(max) NULL,
    [Billing Address] varchar(max) NULL,
    [Shipping Address] varchar(max) NULL,
    [Company Code] int NULL,
    [Advance] varchar(50) NULL,
    [Eco_ Ope_ GSTTin] varchar(max) NULL,
    [Eco_ Merchant Id] varchar(max) NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [GST Tin] varchar(50) NULL,
    [Role] varchar(50) NULL,
    [Total Invoice] float NULL,
    [Group] int NULL,
    [Month] varchar(50) NULL,
    [Year] int NULL,
    [OverAllDiscount] float NULL,
    [POSOverAllDiscounnt] float NULL,
    [POSfinalpayment] float NULL,
    [RoundUpValue] int NULL,
    [GSTRATE] float NULL,
    [GSTDISCOUNT] float NULL,
    [User_ID] int NULL,
    [Counter_Name] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Purchase Invoice')
CREATE TABLE [dbo].[Purchase Invoice] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(max) NULL,
    [Invoice Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Vendor Name] varchar(max) NULL,
    [GST Tin] varchar(50) NULL,
    [Advance] varchar(50) NULL,
    [Total Invoice] float NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [Company Code] int NULL,
    [Role] varchar(50) NULL,
    [Year] int NULL,
    [Month] varchar(50) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Purchase_Invoice_Order')
CREATE TABLE [dbo].[Purchase_Invoice_Order] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice Date] date NULL,
    [Reference] varchar(50) NULL,
    [Due Date] date NULL,
    [Vendor Name] varchar(max) NULL,
    [GST Tin] varchar(50) NULL,
    [Advance] varchar(50) NULL,
    [Total Invoice] float NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [Company Code] int NULL,
    [Role] varchar(50) NULL,
    [Year] int NULL,
    [Month] varchar(50) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Order_ID] varchar(100) NULL,
    [Billing Address] varchar(max) NULL,
    [Shipping Address] varchar(max) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Receipt')
CREATE TABLE [dbo].[Receipt] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Business Name] int NULL,
    [Date] date NULL,
    [Amount] float NULL,
    [Payment Method] varchar(50) NULL,
    [Note] varchar(max) NULL,
    [Company Code] int NULL,
    [Receipt Number] varchar(100) NULL,
    [Account Name] varchar(max) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Invoice_No] varchar(50) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Sale Invoice Item List')
CREATE TABLE [dbo].[Sale Invoice Item List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Invoice Code] int NULL,
    [Company Code] int NULL,
    [Last Quantity] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [saving] float NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL,
    [Salesman_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Sale_Invoice_ReturnList')
CREATE TABLE [dbo].[Sale_Invoice_ReturnList] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Invoice Code] int NULL,
    [Company Code] int NULL,
    [Last Quantity] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [saving] float NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Delivery_Challan_List')
CREATE TABLE [dbo].[Delivery_Challan_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Challan ID] int NULL,
    [Company Code] int NULL,
    [Last Quantity] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [saving] float NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Quotation_List')
CREATE TABLE [dbo].[Quotation_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Quotation ID] int NULL,
    [Company Code] int NULL,
    [Last Quantity] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [saving] float NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL,
    [Salesman_ID] int NULL,
    [Invoice Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Purchase Invoice Item List')
CREATE TABLE [dbo].[Purchase Invoice Item List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] int NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Invoice Code] varchar(max) NULL,
    [Company Code] int NULL,
    [Last Quantity] int NULL,
    [Order_Id] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Purchase_Invoice_Order_List')
CREATE TABLE [dbo].[Purchase_Invoice_Order_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Quantity] int NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Company Code] int NULL,
    [Last Quantity] int NULL,
    [Order_Id] int NULL,
    [Invoice Code] varchar(max) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Park')
CREATE TABLE [dbo].[Park] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50) NULL,
    [Company Code] int NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [Total Invoice] float NULL,
    [User_ID] int NULL,
    [Counter_Name] varchar(100) NULL,
    [Salesman_ID] int NULL,
    [Table_ID] int NULL,
    [Captain_ID] int NULL,
    [Waiter_Id] int NULL,
    [POSfinalpayment] float NULL,
    [Business Name] int NULL,
    [OrderType] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Park_List')
CREATE TABLE [dbo].[Park_List] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Invoice Code] int NULL,
    [Company Code] int NULL,
    [Quantity] float NULL,
    [Saving] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL,
    [Salesman_ID] int NULL,
    [Kot_No] int NULL,
    [Remark] varchar(max) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Kot_EntryList')
CREATE TABLE [dbo].[Kot_EntryList] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Item] varchar(max) NULL,
    [Description] varchar(max) NULL,
    [Type] varchar(max) NULL,
    [HSN/SAC] varchar(50) NULL,
    [Quantity] float NULL,
    [1/Rate] float NULL,
    [1/Discount] float NULL,
    [Total Discount] float NULL,
    [Taxable Values] float NULL,
    [CGST] float NULL,
    [CGST Amt.] float NULL,
    [SGST] float NULL,
    [SGST Amt.] float NULL,
    [IGST] float NULL,
    [IGST Amt.] float NULL,
    [CESS] float NULL,
    [CESS Amt.] float NULL,
    [Total Amt.] float NULL,
    [Invoice Code] int NULL,
    [Company Code] int NULL,
    [Saving] float NULL,
    [weightfrommachine] bit NULL,
    [stablerate] float NULL,
    [posweight] varchar(100) NULL,
    [mesure] varchar(100) NULL,
    [GSTDiscount] float NULL,
    [WithoutGSTRate_New] float NULL,
    [withoutGSTTotal] float NULL,
    [B2cTaxable] float NULL,
    [Salesman_ID] int NULL,
    [Kot_No] int NULL,
    [Remark] varchar(max) NULL,
    [Status] varchar(50) NULL,
    [Quantity_New] float NULL,
    [Start_Date] datetime NULL,
    [End_date] datetime NULL,
    [Quantity_Pending] float NULL,
    [Status_KotNo] varchar(50) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Kot_Entry')
CREATE TABLE [dbo].[Kot_Entry] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice ID] varchar(50) NULL,
    [Company Code] int NULL,
    [Total Discount] float NULL,
    [Total Taxable] float NULL,
    [Total Tax] float NULL,
    [Total IGST] float NULL,
    [Total SGST] float NULL,
    [Total CGST] float NULL,
    [Total CESS] float NULL,
    [Grand Total] float NULL,
    [Total Invoice] float NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Salesman_ID] int NULL,
    [Table_ID] int NULL,
    [Captain_ID] int NULL,
    [Waiter_Id] int NULL,
    [Kot_StartDate] datetime NULL,
    [Status] varchar(50) NULL,
    [Kot_EndDate] datetime NULL,
    [Business Name] int NULL,
    [OrderType] varchar(100) NULL,
    [KotNo] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Table_Master')
CREATE TABLE [dbo].[Table_Master] (
    [Table_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Table_Name] varchar(50) NULL,
    [Type] varchar(50) NULL,
    [Capacity] int NULL,
    [Company_ID] int NULL,
    [Waiter_ID] int NULL,
    [Captain_ID] int NULL,
    [Waiter_Name] varchar(50) NULL,
    [Captain_Name] varchar(50) NULL,
    [Category_ID] int NULL,
    [Category] varchar(max) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'TableCategory_Master')
CREATE TABLE [dbo].[TableCategory_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Category_Name] varchar(max) NULL,
    [Company_Id] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Waiter_Master')
CREATE TABLE [dbo].[Waiter_Master] (
    [Waiter_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Waiter_Name] varchar(50) NULL,
    [Company_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Captain_Master')
CREATE TABLE [dbo].[Captain_Master] (
    [Captain_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Captain_Name] varchar(50) NULL,
    [Company_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Order_Type')
CREATE TABLE [dbo].[Order_Type] (
    [OrderType_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Ordertype_name] varchar(50) NULL,
    [Company_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'SalesMan_Master')
CREATE TABLE [dbo].[SalesMan_Master] (
    [Salesman_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Saleman_Code] varchar(50) NULL,
    [Saleman_Name] varchar(250) NULL,
    [Moblie_No] varchar(50) NULL,
    [Company_ID] int NULL,
    [Counter_Name] varchar(50) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'KitchenPrint_Master')
CREATE TABLE [dbo].[KitchenPrint_Master] (
    [P_ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Printer_Name] varchar(50) NULL,
    [Counter_Name] varchar(50) NULL,
    [Company_Id] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Business_CategoryWisePriceList')
CREATE TABLE [dbo].[Business_CategoryWisePriceList] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PriceList_CategoryID] int NULL,
    [Company_ID] int NULL,
    [Business_CategoryID] int NULL,
    [Counter_Name] varchar(50) NULL,
    [User_ID] int NULL,
    [Business_CatName] varchar(50) NULL,
    [PriceList_CatName] varchar(50) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Business_PriceList')
CREATE TABLE [dbo].[Business_PriceList] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [PriceList_CategoryID] int NULL,
    [Business_ID] int NULL,
    [Company_ID] int NULL,
    [Counter_Name] varchar(50) NULL,
    [User_ID] int NULL,
    [Business_Name] varchar(255) NULL,
    [PriceList_CatName] varchar(50) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Staff_Master')
CREATE TABLE [dbo].[Staff_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sr_No] int NULL,
    [P_Date] datetime NULL,
    [Billing_Counter] varchar(100) NULL,
    [UserName] int NULL,
    [Type] varchar(50) NULL,
    [Amount] float NULL,
    [Cr_Dr] varchar(10) NULL,
    [Closing_Amount] float NULL,
    [Opening_Amount] float NULL,
    [Remark] varchar(max) NULL,
    [Doc_No] varchar(100) NULL,
    [Sift_No] int NULL,
    [Company_Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Payment_Option')
CREATE TABLE [dbo].[Payment_Option] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Invoice_ID] varchar(50) NULL,
    [PayType] varchar(50) NULL,
    [Amount] float NULL,
    [Detail] varchar(max) NULL,
    [Company_Code] int NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Tra_ID] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'DayEndProcess')
CREATE TABLE [dbo].[DayEndProcess] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Date] date NULL,
    [Amount] decimal(18,2) NULL,
    [Close_Amount] decimal(18,2) NULL,
    [Diff_Amount] decimal(18,2) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL,
    [Company_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'DataBaseBakup_Path')
CREATE TABLE [dbo].[DataBaseBakup_Path] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Backup_Path] varchar(max) NULL,
    [Company_Id] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'FTP')
CREATE TABLE [dbo].[FTP] (
    [FId] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [FTP_Url] varchar(500) NULL,
    [FTP_User_name] varchar(100) NULL,
    [FTP_Password] varchar(100) NULL,
    [IS_Allow] int NULL,
    [IS_Cref] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Producttion_Master')
CREATE TABLE [dbo].[Producttion_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P_ItemID] int NULL,
    [Company_ID] int NULL,
    [Unit] int NULL,
    [Unit_Measurement] varchar(100) NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Production_Row_Detail')
CREATE TABLE [dbo].[Production_Row_Detail] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P_ItemID] int NULL,
    [P_Row_ID] int NULL,
    [Company_ID] int NULL,
    [Unit] int NULL,
    [Unit_Measurement] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Finished_Production_Master')
CREATE TABLE [dbo].[Finished_Production_Master] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [P_ItemID] int NULL,
    [Company_ID] int NULL,
    [Unit] int NULL,
    [Unit_Measurement] varchar(100) NULL,
    [FP_Date] datetime NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Finished_Production_Raw_Detail')
CREATE TABLE [dbo].[Finished_Production_Raw_Detail] (
    [ID] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Finish_PID] int NULL,
    [P_ItemID] int NULL,
    [Company_ID] int NULL,
    [Unit] int NULL,
    [Unit_Measurement] varchar(100) NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblExpenses')
CREATE TABLE [dbo].[tblExpenses] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Expense ID] varchar(50) NULL,
    [Date] date NULL,
    [Business/Customer] int NULL,
    [Amount] float NULL,
    [Payment Method] varchar(50) NULL,
    [Category] int NULL,
    [MasterCategory] int NULL,
    [Type] varchar(50) NULL,
    [Notes] varchar(max) NULL,
    [Remark] varchar(max) NULL,
    [Customer Bank] varchar(100) NULL,
    [My Bank] int NULL,
    [Adjust Credit/Debit] varchar(50) NULL,
    [AllPurchases] varchar(max) NULL,
    [InvoiceID] varchar(50) NULL,
    [Payment Against Purchase] varchar(max) NULL,
    [Company Code] int NULL,
    [Counter_Name] varchar(100) NULL,
    [User_ID] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'tblExpensesCategoryxoxo')
CREATE TABLE [dbo].[tblExpensesCategoryxoxo] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [CategoryName] varchar(100) NULL,
    [SubCategory] varchar(100) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Master Category')
CREATE TABLE [dbo].[Master Category] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Master Category] varchar(100) NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'Sub_Category')
CREATE TABLE [dbo].[Sub_Category] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    [Sub Category] varchar(100) NULL,
    [Master Category] int NULL,
    [Company Code] int NULL
);
GO

IF NOT EXISTS (SELECT * FROM sys.tables WHERE name = 'ExpensesOfCategory')
CREATE TABLE [dbo].[ExpensesOfCategory] (
    [id] int IDENTITY(1,1) NOT NULL PRIMARY KEY
);
GO
-- Rows a first start needs: one company, one admin login allowed for it, and the states with
-- their GST state codes. Each is added only when its table is empty.
IF NOT EXISTS (SELECT * FROM [dbo].[Company])
INSERT INTO [dbo].[Company] ([CompanyName], [CompanyAddress], [CompanyState], [date], [Send Invoice Copy To Me], [New Sale Prefix], [New Sale Last], [New Receipt Prefix], [New Receipt Last], [New Expense Prefix], [New Expense Last], [Invoice Length], [Park_perfix], [Park_LastID], [DelivryChallan_Perfix], [DeliveryChallnLast], [Qt_Perfix], [Qt_Last], [Kot_No], [IsPaid])
VALUES ('My Company', '', 'Gujarat', GETDATE(), 0, 'INV', 0, 'RC', 0, 'EX', 0, 5, 'PK', 0, 'DC', 0, 'QT', 0, 0, 0);
GO

IF NOT EXISTS (SELECT * FROM [dbo].[Login])
INSERT INTO [dbo].[Login] ([UserName], [UserPassword], [RoleMode], [ISManager], [IsPOS], [Adjust_Pwd], [IsKot], [IsCaptain])
VALUES ('admin', 'admin', 'Admin', 1, 1, 'admin', 0, 0);
GO

IF NOT EXISTS (SELECT * FROM [dbo].[AllowUserForCompany])
INSERT INTO [dbo].[AllowUserForCompany] ([UserName], [Company])
SELECT MIN([id]), (SELECT MIN([id]) FROM [dbo].[Company]) FROM [dbo].[Login] WHERE [RoleMode] = 'Admin';
GO

IF NOT EXISTS (SELECT * FROM [dbo].[State])
INSERT INTO [dbo].[State] ([State], [Tin]) VALUES
('Jammu and Kashmir', '01'), ('Himachal Pradesh', '02'), ('Punjab', '03'), ('Chandigarh', '04'),
('Uttarakhand', '05'), ('Haryana', '06'), ('Delhi', '07'), ('Rajasthan', '08'), ('Uttar Pradesh', '09'),
('Bihar', '10'), ('Sikkim', '11'), ('Arunachal Pradesh', '12'), ('Nagaland', '13'), ('Manipur', '14'),
('Mizoram', '15'), ('Tripura', '16'), ('Meghalaya', '17'), ('Assam', '18'), ('West Bengal', '19'),
('Jharkhand', '20'), ('Odisha', '21'), ('Chhattisgarh', '22'), ('Madhya Pradesh', '23'), ('Gujarat', '24'),
('Dadra and Nagar Haveli and Daman and Diu', '26'), ('Maharashtra', '27'), ('Karnataka', '29'), ('Goa', '30'),
('Lakshadweep', '31'), ('Kerala', '32'), ('Tamil Nadu', '33'), ('Puducherry', '34'),
('Andaman and Nicobar Islands', '35'), ('Telangana', '36'), ('Andhra Pradesh', '37'), ('Ladakh', '38'),
('Other Territory', '97');
GO
