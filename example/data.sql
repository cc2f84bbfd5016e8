-- A few songs and one user for the example (and the tests) to work with.
INSERT INTO [dbo].[Song] ([Name]) VALUES ('Battery');
INSERT INTO [dbo].[Song] ([Name]) VALUES ('Master of Puppets');
INSERT INTO [dbo].[Song] ([Name]) VALUES ('For Whom the Bell Tolls');
INSERT INTO [dbo].[Song] ([Name]) VALUES ('Welcome Home (Sanitarium)');
INSERT INTO [dbo].[Song] ([Name]) VALUES ('Seek & Destroy');
INSERT INTO [dbo].[Users] ([Username], [Password]) VALUES ('lars', 'ulrich');
