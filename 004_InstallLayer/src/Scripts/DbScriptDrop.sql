-- written for the sql server stand-in (stubs/), which runs it on postgresql 15: drops the database.
drop database if exists RecipeHolderDatabase with (force)
