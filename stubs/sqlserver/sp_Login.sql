-- sp_Login @Username, @Password: the user's row; column 4 is the district.
SELECT UserID, UserName, FullName, UserLevel, District, APO FROM tbl_Users WHERE UserName = @Username AND Password = @Password;
