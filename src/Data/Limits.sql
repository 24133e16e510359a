-- Limits: UK front-of-pack traffic-light limits (per 100 g, per 100 ml drink, red per portion),
-- reference intakes for labelling (RDA_Vitamins_Minerals) and UK reference nutrient intakes by age,
-- as the typed dataset LimitsDataSet names them (hidden literals in RDA_11_to_14, as it has them).
-- A traffic light is green up to <n>Green, amber up to <n>Amber, red above <n>Red (or <n>RedPortion).
CREATE TABLE Traffic_Light_Limits (ID INTEGER PRIMARY KEY, FatGreen100g NUMERIC, FatAmber100g NUMERIC, FatRed100g NUMERIC, FatGreen100mlDrink NUMERIC, FatAmber100mlDrink NUMERIC, FatRed100mlDrink NUMERIC, SaturatesGreen100g NUMERIC, SaturatesAmber100g NUMERIC, SaturatesRed100g NUMERIC, SaturatesGreen100mlDrink NUMERIC, SaturatesAmber100mlDrink NUMERIC, SaturatesRed100mlDrink NUMERIC, SugarsGreen100g NUMERIC, SugarsAmber100g NUMERIC, SugarsRed100g NUMERIC, SugarsGreen100mlDrink NUMERIC, SugarsAmber100mlDrink NUMERIC, SugarsRed100mlDrink NUMERIC, SaltGreen100g NUMERIC, SaltAmber100g NUMERIC, SaltRed100g NUMERIC, SaltGreen100mlDrink NUMERIC, SaltAmber100mlDrink NUMERIC, SaltRed100mlDrink NUMERIC, FatRedPortion NUMERIC, SaturatesRedPortion NUMERIC, SugarsRedPortion NUMERIC, SaltRedPortion NUMERIC, CaloriesMale NUMERIC, CaloriesFemale NUMERIC);
CREATE TABLE RDA_Vitamins_Minerals (ID INTEGER PRIMARY KEY, VitaminA NUMERIC, VitaminD NUMERIC, VitaminE NUMERIC, VitaminC NUMERIC, Thiamin NUMERIC, Riboflavin NUMERIC, Niacin NUMERIC, VitaminB6 NUMERIC, FolacinFolicAcid NUMERIC, VitaminB12 NUMERIC, Biotin NUMERIC, PantothenicAcid NUMERIC, Calcium NUMERIC, Phosphorus NUMERIC, Iron NUMERIC, Magnesium NUMERIC, Zinc NUMERIC, Iodine NUMERIC, Source TEXT, Calories NUMERIC, Protein NUMERIC, KJ NUMERIC, Fat NUMERIC, Saturates NUMERIC, Carbohydrate NUMERIC, Sugars NUMERIC, Salt NUMERIC);
CREATE TABLE RDA_1_to_3 (ID INTEGER PRIMARY KEY, Protein NUMERIC, Iron NUMERIC, Zinc NUMERIC, VitaminA NUMERIC, Folate NUMERIC, VitaminC NUMERIC, Salt NUMERIC, Source TEXT, Calories NUMERIC);
CREATE TABLE RDA_7_to_10 (ID INTEGER PRIMARY KEY, Protein NUMERIC, Iron NUMERIC, Zinc NUMERIC, VitaminA NUMERIC, Folate NUMERIC, VitaminC NUMERIC, Salt NUMERIC, Source TEXT, Calories NUMERIC);
CREATE TABLE RDA_11_to_14 ("v{" INTEGER PRIMARY KEY, "oMPKZVQ" NUMERIC, "vMPQ" NUMERIC, "eVQ\" NUMERIC, "iVK^RVQ~" NUMERIC, "yPS^KZ" NUMERIC, "iVK^RVQ|" NUMERIC, "l^SK" NUMERIC, Source TEXT, Calories NUMERIC);
CREATE TABLE RDA_15_to_18 (ID INTEGER PRIMARY KEY, Protein NUMERIC, Iron NUMERIC, Zinc NUMERIC, VitaminA NUMERIC, Folate NUMERIC, VitaminC NUMERIC, Salt NUMERIC, Source TEXT, Calories NUMERIC, FCalories NUMERIC);
CREATE TABLE RDA_19_to_50 (ID INTEGER PRIMARY KEY, Protein NUMERIC, Iron NUMERIC, Zinc NUMERIC, VitaminA NUMERIC, Folate NUMERIC, VitaminC NUMERIC, Salt NUMERIC, Source TEXT, Calories NUMERIC);
CREATE TABLE RDA_50_plus (ID INTEGER PRIMARY KEY, Protein NUMERIC, Iron NUMERIC, Zinc NUMERIC, VitaminA NUMERIC, Folate NUMERIC, VitaminC NUMERIC, Salt NUMERIC, Source TEXT, Calories NUMERIC);
INSERT INTO Traffic_Light_Limits (ID, FatGreen100g, FatAmber100g, FatRed100g, FatGreen100mlDrink, FatAmber100mlDrink, FatRed100mlDrink, SaturatesGreen100g, SaturatesAmber100g, SaturatesRed100g, SaturatesGreen100mlDrink, SaturatesAmber100mlDrink, SaturatesRed100mlDrink, SugarsGreen100g, SugarsAmber100g, SugarsRed100g, SugarsGreen100mlDrink, SugarsAmber100mlDrink, SugarsRed100mlDrink, SaltGreen100g, SaltAmber100g, SaltRed100g, SaltGreen100mlDrink, SaltAmber100mlDrink, SaltRed100mlDrink, FatRedPortion, SaturatesRedPortion, SugarsRedPortion, SaltRedPortion, CaloriesMale, CaloriesFemale) VALUES
(1, 3, 17.5, 17.5, 1.5, 8.75, 8.75, 1.5, 5, 5, 0.75, 2.5, 2.5, 5, 22.5, 22.5, 2.5, 11.25, 11.25, 0.3, 1.5, 1.5, 0.3, 0.75, 0.75, 21, 6, 27, 1.8, 2500, 2000);
INSERT INTO RDA_Vitamins_Minerals (ID, VitaminA, VitaminD, VitaminE, VitaminC, Thiamin, Riboflavin, Niacin, VitaminB6, FolacinFolicAcid, VitaminB12, Biotin, PantothenicAcid, Calcium, Phosphorus, Iron, Magnesium, Zinc, Iodine, Source, Calories, Protein, KJ, Fat, Saturates, Carbohydrate, Sugars, Salt) VALUES
(1, 800, 5, 12, 80, 1.1, 1.4, 16, 1.4, 200, 2.5, 50, 6, 800, 700, 14, 375, 10, 150, 'Regulation (EU) No 1169/2011, Annex XIII', 2000, 50, 8400, 70, 20, 260, 90, 6);
INSERT INTO RDA_1_to_3 (ID, Protein, Iron, Zinc, VitaminA, Folate, VitaminC, Salt, Source, Calories) VALUES
(1, 14.5, 6.9, 5.0, 400, 70, 30, 2, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 1230);
INSERT INTO RDA_7_to_10 (ID, Protein, Iron, Zinc, VitaminA, Folate, VitaminC, Salt, Source, Calories) VALUES
(1, 28.3, 8.7, 7.0, 500, 150, 30, 5, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 1970);
INSERT INTO RDA_11_to_14 ("v{", "oMPKZVQ", "vMPQ", "eVQ\", "iVK^RVQ~", "yPS^KZ", "iVK^RVQ|", "l^SK", Source, Calories) VALUES
(1, 42.1, 11.3, 9.0, 600, 200, 35, 6, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 2220);
INSERT INTO RDA_15_to_18 (ID, Protein, Iron, Zinc, VitaminA, Folate, VitaminC, Salt, Source, Calories, FCalories) VALUES
(1, 55.2, 11.3, 9.5, 700, 200, 40, 6, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 2755, 2110);
INSERT INTO RDA_19_to_50 (ID, Protein, Iron, Zinc, VitaminA, Folate, VitaminC, Salt, Source, Calories) VALUES
(1, 55.5, 8.7, 9.5, 700, 200, 40, 6, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 2550);
INSERT INTO RDA_50_plus (ID, Protein, Iron, Zinc, VitaminA, Folate, VitaminC, Salt, Source, Calories) VALUES
(1, 53.3, 8.7, 9.5, 700, 200, 40, 6, 'DH 1991 (RNI, EAR); SACN 2003 (salt)', 2550);
