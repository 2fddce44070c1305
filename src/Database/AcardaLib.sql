-- AcardaLib database: the field names that the warnings options refer to by id.

CREATE TABLE [acardaFieldSource] (
    fsrFieldID INTEGER PRIMARY KEY,
    fsrFieldName VARCHAR(50) COLLATE NOCASE
);
