-- The Land Management System database: the four tables of Land_Management_SystemDataSet.
-- Every ID must be entered: neither null nor empty.
CREATE TABLE [General Lands] (
    [Land_ID] VARCHAR(255) NOT NULL PRIMARY KEY CHECK ([Land_ID] <> ''),
    [Land_Type] VARCHAR(255),
    [Land_Size] VARCHAR(255),
    [Location] VARCHAR(255),
    [District] VARCHAR(255),
    [Region] VARCHAR(255),
    [Registered] BOOLEAN
);

CREATE TABLE [For Sale] (
    [Sale_ID] VARCHAR(255) NOT NULL PRIMARY KEY CHECK ([Sale_ID] <> ''),
    [Land_ID] VARCHAR(255) REFERENCES [General Lands] ([Land_ID]),
    [Location] VARCHAR(255),
    [Registered_by] VARCHAR(255),
    [Assumed_Price] VARCHAR(255),
    [Land_Type] VARCHAR(255)
);

CREATE TABLE [Registration] (
    [REG_ID] VARCHAR(255) NOT NULL PRIMARY KEY CHECK ([REG_ID] <> ''),
    [Land_ID] VARCHAR(255) REFERENCES [General Lands] ([Land_ID]),
    [Land_Type] VARCHAR(255),
    [Registered_Date] DATE,
    [Owned_by] VARCHAR(255)
);

CREATE TABLE [Fixed] (
    [Fixed_ID] VARCHAR(255) NOT NULL PRIMARY KEY CHECK ([Fixed_ID] <> ''),
    [Land_ID] VARCHAR(255) REFERENCES [General Lands] ([Land_ID]),
    [Location] VARCHAR(255),
    [Registered_By] VARCHAR(255),
    [Owned_By] VARCHAR(255)
);
