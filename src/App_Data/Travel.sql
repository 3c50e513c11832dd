CREATE TABLE CompanyTerms (CompanyID INTEGER PRIMARY KEY, Name_Unused TEXT);
CREATE TABLE CompanyTermsDictionary (TermID INTEGER PRIMARY KEY, CompanyID INTEGER REFERENCES CompanyTerms, Term TEXT, Meaning TEXT);
INSERT INTO CompanyTerms VALUES (1, 'Acme & Co Travel'), (2, 'Blue Sky Tours');
INSERT INTO CompanyTermsDictionary (CompanyID, Term, Meaning) VALUES
 (1, 'Per diem', 'Daily allowance for meals'),
 (1, 'Trip', 'A journey on company business'),
 (2, 'Mileage', 'Kilometres driven in a private car'),
 (2, 'Voucher', 'A prepaid hotel coupon');
