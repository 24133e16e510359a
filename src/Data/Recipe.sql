-- Recipe: the saved recipes and their items (Connections.InsertRecord, UpdateRecord, InsertRecordItem).
-- Recipes holds the recipe window's fields as it passes them; RecipeComponents one food of a recipe
-- each, its columns named as the item grid names them (hidden literals where the grid's are).
CREATE TABLE Recipes (ID INTEGER PRIMARY KEY, Title TEXT, Revision TEXT, "Date" TEXT, Total TEXT, TaxAmount TEXT, AdjustedTotal TEXT, Yield TEXT, Active BOOLEAN, Description TEXT, Locked BOOLEAN, Category TEXT, Reference TEXT, ServingSize TEXT, Servings TEXT, Portions TEXT, Metric BOOLEAN, Unit TEXT);
CREATE TABLE RecipeComponents (ID INTEGER PRIMARY KEY, RecipeId INTEGER, "v[" INTEGER, "nJ^QKVKF" TEXT, "njv{" BOOLEAN, "oZM\ZQK" TEXT, FoodCode TEXT, "yPP[q^RZ" TEXT, "pMVXVQ^Sh^KZM" TEXT, "|PLKoZMtVSP" NUMERIC);
