CREATE TABLE IF NOT EXISTS AddressBook (
    FirstName text,
    Surname text,
    EmailAddress text,
    Company text,
    BusinessPhone text,
    PersonalPhone text,
    Street text,
    City text,
    State text,
    Zipcode text,
    Country text,
    Notes text,
    Passphrase text,
    ContactType text,
    UserID text
);
