pip install pygame
