-- written for the sql server stand-in (stubs/), which runs it on postgresql 15: creates the database.
create database RecipeHolderDatabase
